Partial Class GreekKeyForm01
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナで必要です。
    'Windows フォーム デザイナを使用して変更できます。  
    'コード エディタを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(GreekKeyForm01))
        Me.GroupBox2 = New System.Windows.Forms.GroupBox
        Me.RichTextBox2 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox3 = New System.Windows.Forms.RichTextBox
        Me.GroupBox3 = New System.Windows.Forms.GroupBox
        Me.RichTextBox4 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox5 = New System.Windows.Forms.RichTextBox
        Me.GroupBox4 = New System.Windows.Forms.GroupBox
        Me.RichTextBox6 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox7 = New System.Windows.Forms.RichTextBox
        Me.GroupBox5 = New System.Windows.Forms.GroupBox
        Me.RichTextBox8 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox9 = New System.Windows.Forms.RichTextBox
        Me.GroupBox6 = New System.Windows.Forms.GroupBox
        Me.RichTextBox10 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox11 = New System.Windows.Forms.RichTextBox
        Me.GroupBox7 = New System.Windows.Forms.GroupBox
        Me.RichTextBox12 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox13 = New System.Windows.Forms.RichTextBox
        Me.GroupBox8 = New System.Windows.Forms.GroupBox
        Me.RichTextBox14 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox15 = New System.Windows.Forms.RichTextBox
        Me.GroupBox9 = New System.Windows.Forms.GroupBox
        Me.RichTextBox16 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox17 = New System.Windows.Forms.RichTextBox
        Me.GroupBox17 = New System.Windows.Forms.GroupBox
        Me.RichTextBox32 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox33 = New System.Windows.Forms.RichTextBox
        Me.GroupBox18 = New System.Windows.Forms.GroupBox
        Me.RichTextBox34 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox35 = New System.Windows.Forms.RichTextBox
        Me.GroupBox19 = New System.Windows.Forms.GroupBox
        Me.RichTextBox36 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox37 = New System.Windows.Forms.RichTextBox
        Me.GroupBox20 = New System.Windows.Forms.GroupBox
        Me.RichTextBox38 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox39 = New System.Windows.Forms.RichTextBox
        Me.GroupBox21 = New System.Windows.Forms.GroupBox
        Me.RichTextBox40 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox41 = New System.Windows.Forms.RichTextBox
        Me.GroupBox22 = New System.Windows.Forms.GroupBox
        Me.RichTextBox42 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox43 = New System.Windows.Forms.RichTextBox
        Me.GroupBox23 = New System.Windows.Forms.GroupBox
        Me.RichTextBox44 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox45 = New System.Windows.Forms.RichTextBox
        Me.GroupBox24 = New System.Windows.Forms.GroupBox
        Me.RichTextBox46 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox47 = New System.Windows.Forms.RichTextBox
        Me.GroupBox25 = New System.Windows.Forms.GroupBox
        Me.RichTextBox48 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox49 = New System.Windows.Forms.RichTextBox
        Me.GroupBox26 = New System.Windows.Forms.GroupBox
        Me.RichTextBox50 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox51 = New System.Windows.Forms.RichTextBox
        Me.GroupBox29 = New System.Windows.Forms.GroupBox
        Me.RichTextBox56 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox57 = New System.Windows.Forms.RichTextBox
        Me.GroupBox30 = New System.Windows.Forms.GroupBox
        Me.RichTextBox58 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox59 = New System.Windows.Forms.RichTextBox
        Me.GroupBox31 = New System.Windows.Forms.GroupBox
        Me.RichTextBox60 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox61 = New System.Windows.Forms.RichTextBox
        Me.GroupBox32 = New System.Windows.Forms.GroupBox
        Me.RichTextBox62 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox63 = New System.Windows.Forms.RichTextBox
        Me.GroupBox33 = New System.Windows.Forms.GroupBox
        Me.RichTextBox64 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox65 = New System.Windows.Forms.RichTextBox
        Me.GroupBox34 = New System.Windows.Forms.GroupBox
        Me.RichTextBox66 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox67 = New System.Windows.Forms.RichTextBox
        Me.GroupBox35 = New System.Windows.Forms.GroupBox
        Me.RichTextBox68 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox69 = New System.Windows.Forms.RichTextBox
        Me.GroupBox27 = New System.Windows.Forms.GroupBox
        Me.RichTextBox52 = New System.Windows.Forms.RichTextBox
        Me.GroupBox28 = New System.Windows.Forms.GroupBox
        Me.RichTextBox53 = New System.Windows.Forms.RichTextBox
        Me.GroupBox36 = New System.Windows.Forms.GroupBox
        Me.RichTextBox54 = New System.Windows.Forms.RichTextBox
        Me.GroupBox37 = New System.Windows.Forms.GroupBox
        Me.RichTextBox55 = New System.Windows.Forms.RichTextBox
        Me.GroupBox38 = New System.Windows.Forms.GroupBox
        Me.RichTextBox70 = New System.Windows.Forms.RichTextBox
        Me.GroupBox39 = New System.Windows.Forms.GroupBox
        Me.RichTextBox71 = New System.Windows.Forms.RichTextBox
        Me.GroupBox40 = New System.Windows.Forms.GroupBox
        Me.RichTextBox72 = New System.Windows.Forms.RichTextBox
        Me.GroupBox41 = New System.Windows.Forms.GroupBox
        Me.RichTextBox73 = New System.Windows.Forms.RichTextBox
        Me.GroupBox42 = New System.Windows.Forms.GroupBox
        Me.RichTextBox74 = New System.Windows.Forms.RichTextBox
        Me.GroupBox43 = New System.Windows.Forms.GroupBox
        Me.RichTextBox75 = New System.Windows.Forms.RichTextBox
        Me.GroupBox44 = New System.Windows.Forms.GroupBox
        Me.RichTextBox76 = New System.Windows.Forms.RichTextBox
        Me.GroupBox45 = New System.Windows.Forms.GroupBox
        Me.RichTextBox77 = New System.Windows.Forms.RichTextBox
        Me.GroupBox46 = New System.Windows.Forms.GroupBox
        Me.RichTextBox78 = New System.Windows.Forms.RichTextBox
        Me.GroupBox47 = New System.Windows.Forms.GroupBox
        Me.RichTextBox79 = New System.Windows.Forms.RichTextBox
        Me.GroupBox48 = New System.Windows.Forms.GroupBox
        Me.RichTextBox80 = New System.Windows.Forms.RichTextBox
        Me.GroupBox49 = New System.Windows.Forms.GroupBox
        Me.RichTextBox81 = New System.Windows.Forms.RichTextBox
        Me.GroupBox51 = New System.Windows.Forms.GroupBox
        Me.RichTextBox83 = New System.Windows.Forms.RichTextBox
        Me.GroupBox52 = New System.Windows.Forms.GroupBox
        Me.RichTextBox84 = New System.Windows.Forms.RichTextBox
        Me.GroupBox53 = New System.Windows.Forms.GroupBox
        Me.RichTextBox85 = New System.Windows.Forms.RichTextBox
        Me.GroupBox54 = New System.Windows.Forms.GroupBox
        Me.RichTextBox86 = New System.Windows.Forms.RichTextBox
        Me.GroupBox55 = New System.Windows.Forms.GroupBox
        Me.RichTextBox87 = New System.Windows.Forms.RichTextBox
        Me.GroupBox56 = New System.Windows.Forms.GroupBox
        Me.RichTextBox88 = New System.Windows.Forms.RichTextBox
        Me.GroupBox57 = New System.Windows.Forms.GroupBox
        Me.RichTextBox89 = New System.Windows.Forms.RichTextBox
        Me.GroupBox58 = New System.Windows.Forms.GroupBox
        Me.RichTextBox90 = New System.Windows.Forms.RichTextBox
        Me.GroupBox59 = New System.Windows.Forms.GroupBox
        Me.RichTextBox91 = New System.Windows.Forms.RichTextBox
        Me.GroupBox11 = New System.Windows.Forms.GroupBox
        Me.RichTextBox19 = New System.Windows.Forms.RichTextBox
        Me.GroupBox12 = New System.Windows.Forms.GroupBox
        Me.RichTextBox20 = New System.Windows.Forms.RichTextBox
        Me.GroupBox14 = New System.Windows.Forms.GroupBox
        Me.RichTextBox22 = New System.Windows.Forms.RichTextBox
        Me.GroupBox15 = New System.Windows.Forms.GroupBox
        Me.RichTextBox23 = New System.Windows.Forms.RichTextBox
        Me.GroupBox50 = New System.Windows.Forms.GroupBox
        Me.RichTextBox25 = New System.Windows.Forms.RichTextBox
        Me.GroupBox60 = New System.Windows.Forms.GroupBox
        Me.RichTextBox26 = New System.Windows.Forms.RichTextBox
        Me.GroupBox61 = New System.Windows.Forms.GroupBox
        Me.RichTextBox27 = New System.Windows.Forms.RichTextBox
        Me.GroupBox62 = New System.Windows.Forms.GroupBox
        Me.RichTextBox28 = New System.Windows.Forms.RichTextBox
        Me.GroupBox63 = New System.Windows.Forms.GroupBox
        Me.RichTextBox29 = New System.Windows.Forms.RichTextBox
        Me.GroupBox64 = New System.Windows.Forms.GroupBox
        Me.RichTextBox30 = New System.Windows.Forms.RichTextBox
        Me.GroupBox1 = New System.Windows.Forms.GroupBox
        Me.RichTextBox1 = New System.Windows.Forms.RichTextBox
        Me.GroupBox10 = New System.Windows.Forms.GroupBox
        Me.RichTextBox18 = New System.Windows.Forms.RichTextBox
        Me.GroupBox13 = New System.Windows.Forms.GroupBox
        Me.RichTextBox21 = New System.Windows.Forms.RichTextBox
        Me.GroupBox16 = New System.Windows.Forms.GroupBox
        Me.RichTextBox24 = New System.Windows.Forms.RichTextBox
        Me.GroupBox65 = New System.Windows.Forms.GroupBox
        Me.RichTextBox31 = New System.Windows.Forms.RichTextBox
        Me.GroupBox66 = New System.Windows.Forms.GroupBox
        Me.RichTextBox82 = New System.Windows.Forms.RichTextBox
        Me.GroupBox68 = New System.Windows.Forms.GroupBox
        Me.RichTextBox93 = New System.Windows.Forms.RichTextBox
        Me.StatusStrip1 = New System.Windows.Forms.StatusStrip
        Me.ToolStripStatusLabel1 = New System.Windows.Forms.ToolStripStatusLabel
        Me.GroupBox67 = New System.Windows.Forms.GroupBox
        Me.RichTextBox92 = New System.Windows.Forms.RichTextBox
        Me.RichTextBox94 = New System.Windows.Forms.RichTextBox
        Me.GroupBox69 = New System.Windows.Forms.GroupBox
        Me.RichTextBox95 = New System.Windows.Forms.RichTextBox
        Me.GroupBox2.SuspendLayout()
        Me.GroupBox3.SuspendLayout()
        Me.GroupBox4.SuspendLayout()
        Me.GroupBox5.SuspendLayout()
        Me.GroupBox6.SuspendLayout()
        Me.GroupBox7.SuspendLayout()
        Me.GroupBox8.SuspendLayout()
        Me.GroupBox9.SuspendLayout()
        Me.GroupBox17.SuspendLayout()
        Me.GroupBox18.SuspendLayout()
        Me.GroupBox19.SuspendLayout()
        Me.GroupBox20.SuspendLayout()
        Me.GroupBox21.SuspendLayout()
        Me.GroupBox22.SuspendLayout()
        Me.GroupBox23.SuspendLayout()
        Me.GroupBox24.SuspendLayout()
        Me.GroupBox25.SuspendLayout()
        Me.GroupBox26.SuspendLayout()
        Me.GroupBox29.SuspendLayout()
        Me.GroupBox30.SuspendLayout()
        Me.GroupBox31.SuspendLayout()
        Me.GroupBox32.SuspendLayout()
        Me.GroupBox33.SuspendLayout()
        Me.GroupBox34.SuspendLayout()
        Me.GroupBox35.SuspendLayout()
        Me.GroupBox27.SuspendLayout()
        Me.GroupBox28.SuspendLayout()
        Me.GroupBox36.SuspendLayout()
        Me.GroupBox37.SuspendLayout()
        Me.GroupBox38.SuspendLayout()
        Me.GroupBox39.SuspendLayout()
        Me.GroupBox40.SuspendLayout()
        Me.GroupBox41.SuspendLayout()
        Me.GroupBox42.SuspendLayout()
        Me.GroupBox43.SuspendLayout()
        Me.GroupBox44.SuspendLayout()
        Me.GroupBox45.SuspendLayout()
        Me.GroupBox46.SuspendLayout()
        Me.GroupBox47.SuspendLayout()
        Me.GroupBox48.SuspendLayout()
        Me.GroupBox49.SuspendLayout()
        Me.GroupBox51.SuspendLayout()
        Me.GroupBox52.SuspendLayout()
        Me.GroupBox53.SuspendLayout()
        Me.GroupBox54.SuspendLayout()
        Me.GroupBox55.SuspendLayout()
        Me.GroupBox56.SuspendLayout()
        Me.GroupBox57.SuspendLayout()
        Me.GroupBox58.SuspendLayout()
        Me.GroupBox59.SuspendLayout()
        Me.GroupBox11.SuspendLayout()
        Me.GroupBox12.SuspendLayout()
        Me.GroupBox14.SuspendLayout()
        Me.GroupBox15.SuspendLayout()
        Me.GroupBox50.SuspendLayout()
        Me.GroupBox60.SuspendLayout()
        Me.GroupBox61.SuspendLayout()
        Me.GroupBox62.SuspendLayout()
        Me.GroupBox63.SuspendLayout()
        Me.GroupBox64.SuspendLayout()
        Me.GroupBox1.SuspendLayout()
        Me.GroupBox10.SuspendLayout()
        Me.GroupBox13.SuspendLayout()
        Me.GroupBox16.SuspendLayout()
        Me.GroupBox65.SuspendLayout()
        Me.GroupBox66.SuspendLayout()
        Me.GroupBox68.SuspendLayout()
        Me.StatusStrip1.SuspendLayout()
        Me.GroupBox67.SuspendLayout()
        Me.GroupBox69.SuspendLayout()
        Me.SuspendLayout()
        '
        'GroupBox2
        '
        Me.GroupBox2.Controls.Add(Me.RichTextBox2)
        Me.GroupBox2.Controls.Add(Me.RichTextBox3)
        Me.GroupBox2.Location = New System.Drawing.Point(50, 149)
        Me.GroupBox2.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox2.Name = "GroupBox2"
        Me.GroupBox2.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox2.Size = New System.Drawing.Size(43, 102)
        Me.GroupBox2.TabIndex = 1
        Me.GroupBox2.TabStop = False
        Me.GroupBox2.Text = "q"
        '
        'RichTextBox2
        '
        Me.RichTextBox2.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox2.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox2.Location = New System.Drawing.Point(16, 33)
        Me.RichTextBox2.Multiline = False
        Me.RichTextBox2.Name = "RichTextBox2"
        Me.RichTextBox2.ReadOnly = True
        Me.RichTextBox2.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox2.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox2.TabIndex = 0
        Me.RichTextBox2.Text = "q"
        '
        'RichTextBox3
        '
        Me.RichTextBox3.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox3.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox3.Location = New System.Drawing.Point(15, 62)
        Me.RichTextBox3.Multiline = False
        Me.RichTextBox3.Name = "RichTextBox3"
        Me.RichTextBox3.ReadOnly = True
        Me.RichTextBox3.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox3.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox3.TabIndex = 1
        Me.RichTextBox3.Text = "Q"
        '
        'GroupBox3
        '
        Me.GroupBox3.Controls.Add(Me.RichTextBox4)
        Me.GroupBox3.Controls.Add(Me.RichTextBox5)
        Me.GroupBox3.Location = New System.Drawing.Point(107, 149)
        Me.GroupBox3.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox3.Name = "GroupBox3"
        Me.GroupBox3.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox3.Size = New System.Drawing.Size(43, 102)
        Me.GroupBox3.TabIndex = 2
        Me.GroupBox3.TabStop = False
        Me.GroupBox3.Text = "w"
        '
        'RichTextBox4
        '
        Me.RichTextBox4.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox4.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox4.Location = New System.Drawing.Point(16, 33)
        Me.RichTextBox4.Multiline = False
        Me.RichTextBox4.Name = "RichTextBox4"
        Me.RichTextBox4.ReadOnly = True
        Me.RichTextBox4.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox4.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox4.TabIndex = 0
        Me.RichTextBox4.Text = "w"
        '
        'RichTextBox5
        '
        Me.RichTextBox5.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox5.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox5.Location = New System.Drawing.Point(15, 62)
        Me.RichTextBox5.Multiline = False
        Me.RichTextBox5.Name = "RichTextBox5"
        Me.RichTextBox5.ReadOnly = True
        Me.RichTextBox5.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox5.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox5.TabIndex = 1
        Me.RichTextBox5.Text = "W"
        '
        'GroupBox4
        '
        Me.GroupBox4.Controls.Add(Me.RichTextBox6)
        Me.GroupBox4.Controls.Add(Me.RichTextBox7)
        Me.GroupBox4.Location = New System.Drawing.Point(221, 149)
        Me.GroupBox4.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox4.Name = "GroupBox4"
        Me.GroupBox4.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox4.Size = New System.Drawing.Size(43, 102)
        Me.GroupBox4.TabIndex = 4
        Me.GroupBox4.TabStop = False
        Me.GroupBox4.Text = "r"
        '
        'RichTextBox6
        '
        Me.RichTextBox6.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox6.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox6.Location = New System.Drawing.Point(16, 33)
        Me.RichTextBox6.Multiline = False
        Me.RichTextBox6.Name = "RichTextBox6"
        Me.RichTextBox6.ReadOnly = True
        Me.RichTextBox6.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox6.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox6.TabIndex = 0
        Me.RichTextBox6.Text = "r"
        '
        'RichTextBox7
        '
        Me.RichTextBox7.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox7.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox7.Location = New System.Drawing.Point(15, 62)
        Me.RichTextBox7.Multiline = False
        Me.RichTextBox7.Name = "RichTextBox7"
        Me.RichTextBox7.ReadOnly = True
        Me.RichTextBox7.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox7.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox7.TabIndex = 1
        Me.RichTextBox7.Text = "R"
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.RichTextBox8)
        Me.GroupBox5.Controls.Add(Me.RichTextBox9)
        Me.GroupBox5.Location = New System.Drawing.Point(164, 149)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox5.Size = New System.Drawing.Size(43, 102)
        Me.GroupBox5.TabIndex = 3
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "e"
        '
        'RichTextBox8
        '
        Me.RichTextBox8.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox8.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox8.Location = New System.Drawing.Point(16, 33)
        Me.RichTextBox8.Multiline = False
        Me.RichTextBox8.Name = "RichTextBox8"
        Me.RichTextBox8.ReadOnly = True
        Me.RichTextBox8.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox8.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox8.TabIndex = 0
        Me.RichTextBox8.Text = "e"
        '
        'RichTextBox9
        '
        Me.RichTextBox9.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox9.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox9.Location = New System.Drawing.Point(15, 62)
        Me.RichTextBox9.Multiline = False
        Me.RichTextBox9.Name = "RichTextBox9"
        Me.RichTextBox9.ReadOnly = True
        Me.RichTextBox9.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox9.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox9.TabIndex = 1
        Me.RichTextBox9.Text = "E"
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.RichTextBox10)
        Me.GroupBox6.Controls.Add(Me.RichTextBox11)
        Me.GroupBox6.Location = New System.Drawing.Point(506, 149)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox6.Size = New System.Drawing.Size(43, 102)
        Me.GroupBox6.TabIndex = 8
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "o"
        '
        'RichTextBox10
        '
        Me.RichTextBox10.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox10.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox10.Location = New System.Drawing.Point(16, 33)
        Me.RichTextBox10.Multiline = False
        Me.RichTextBox10.Name = "RichTextBox10"
        Me.RichTextBox10.ReadOnly = True
        Me.RichTextBox10.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox10.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox10.TabIndex = 0
        Me.RichTextBox10.Text = "o"
        '
        'RichTextBox11
        '
        Me.RichTextBox11.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox11.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox11.Location = New System.Drawing.Point(15, 62)
        Me.RichTextBox11.Multiline = False
        Me.RichTextBox11.Name = "RichTextBox11"
        Me.RichTextBox11.ReadOnly = True
        Me.RichTextBox11.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox11.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox11.TabIndex = 1
        Me.RichTextBox11.Text = "O"
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.RichTextBox12)
        Me.GroupBox7.Controls.Add(Me.RichTextBox13)
        Me.GroupBox7.Location = New System.Drawing.Point(449, 149)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox7.Size = New System.Drawing.Size(43, 102)
        Me.GroupBox7.TabIndex = 7
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "i"
        '
        'RichTextBox12
        '
        Me.RichTextBox12.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox12.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox12.Location = New System.Drawing.Point(16, 33)
        Me.RichTextBox12.Multiline = False
        Me.RichTextBox12.Name = "RichTextBox12"
        Me.RichTextBox12.ReadOnly = True
        Me.RichTextBox12.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox12.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox12.TabIndex = 0
        Me.RichTextBox12.Text = "i"
        '
        'RichTextBox13
        '
        Me.RichTextBox13.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox13.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox13.Location = New System.Drawing.Point(15, 62)
        Me.RichTextBox13.Multiline = False
        Me.RichTextBox13.Name = "RichTextBox13"
        Me.RichTextBox13.ReadOnly = True
        Me.RichTextBox13.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox13.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox13.TabIndex = 1
        Me.RichTextBox13.Text = "I"
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.RichTextBox14)
        Me.GroupBox8.Controls.Add(Me.RichTextBox15)
        Me.GroupBox8.Location = New System.Drawing.Point(335, 149)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox8.Size = New System.Drawing.Size(43, 102)
        Me.GroupBox8.TabIndex = 6
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "y"
        '
        'RichTextBox14
        '
        Me.RichTextBox14.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox14.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox14.Location = New System.Drawing.Point(16, 33)
        Me.RichTextBox14.Multiline = False
        Me.RichTextBox14.Name = "RichTextBox14"
        Me.RichTextBox14.ReadOnly = True
        Me.RichTextBox14.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox14.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox14.TabIndex = 0
        Me.RichTextBox14.Text = "y"
        '
        'RichTextBox15
        '
        Me.RichTextBox15.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox15.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox15.Location = New System.Drawing.Point(15, 62)
        Me.RichTextBox15.Multiline = False
        Me.RichTextBox15.Name = "RichTextBox15"
        Me.RichTextBox15.ReadOnly = True
        Me.RichTextBox15.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox15.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox15.TabIndex = 1
        Me.RichTextBox15.Text = "Y"
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.RichTextBox16)
        Me.GroupBox9.Controls.Add(Me.RichTextBox17)
        Me.GroupBox9.Location = New System.Drawing.Point(278, 149)
        Me.GroupBox9.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox9.Size = New System.Drawing.Size(43, 102)
        Me.GroupBox9.TabIndex = 5
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "t"
        '
        'RichTextBox16
        '
        Me.RichTextBox16.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox16.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox16.Location = New System.Drawing.Point(16, 33)
        Me.RichTextBox16.Multiline = False
        Me.RichTextBox16.Name = "RichTextBox16"
        Me.RichTextBox16.ReadOnly = True
        Me.RichTextBox16.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox16.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox16.TabIndex = 0
        Me.RichTextBox16.Text = "t"
        '
        'RichTextBox17
        '
        Me.RichTextBox17.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox17.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox17.Location = New System.Drawing.Point(15, 62)
        Me.RichTextBox17.Multiline = False
        Me.RichTextBox17.Name = "RichTextBox17"
        Me.RichTextBox17.ReadOnly = True
        Me.RichTextBox17.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox17.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox17.TabIndex = 1
        Me.RichTextBox17.Text = "T"
        '
        'GroupBox17
        '
        Me.GroupBox17.Controls.Add(Me.RichTextBox32)
        Me.GroupBox17.Controls.Add(Me.RichTextBox33)
        Me.GroupBox17.Location = New System.Drawing.Point(563, 149)
        Me.GroupBox17.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox17.Name = "GroupBox17"
        Me.GroupBox17.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox17.Size = New System.Drawing.Size(43, 102)
        Me.GroupBox17.TabIndex = 9
        Me.GroupBox17.TabStop = False
        Me.GroupBox17.Text = "p"
        '
        'RichTextBox32
        '
        Me.RichTextBox32.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox32.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox32.Location = New System.Drawing.Point(16, 33)
        Me.RichTextBox32.Multiline = False
        Me.RichTextBox32.Name = "RichTextBox32"
        Me.RichTextBox32.ReadOnly = True
        Me.RichTextBox32.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox32.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox32.TabIndex = 0
        Me.RichTextBox32.Text = "p"
        '
        'RichTextBox33
        '
        Me.RichTextBox33.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox33.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox33.Location = New System.Drawing.Point(15, 62)
        Me.RichTextBox33.Multiline = False
        Me.RichTextBox33.Name = "RichTextBox33"
        Me.RichTextBox33.ReadOnly = True
        Me.RichTextBox33.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox33.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox33.TabIndex = 1
        Me.RichTextBox33.Text = "P"
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.RichTextBox34)
        Me.GroupBox18.Controls.Add(Me.RichTextBox35)
        Me.GroupBox18.Location = New System.Drawing.Point(531, 266)
        Me.GroupBox18.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox18.Size = New System.Drawing.Size(43, 102)
        Me.GroupBox18.TabIndex = 25
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "l"
        '
        'RichTextBox34
        '
        Me.RichTextBox34.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox34.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox34.Location = New System.Drawing.Point(16, 33)
        Me.RichTextBox34.Multiline = False
        Me.RichTextBox34.Name = "RichTextBox34"
        Me.RichTextBox34.ReadOnly = True
        Me.RichTextBox34.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox34.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox34.TabIndex = 0
        Me.RichTextBox34.Text = "l"
        '
        'RichTextBox35
        '
        Me.RichTextBox35.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox35.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox35.Location = New System.Drawing.Point(15, 62)
        Me.RichTextBox35.Multiline = False
        Me.RichTextBox35.Name = "RichTextBox35"
        Me.RichTextBox35.ReadOnly = True
        Me.RichTextBox35.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox35.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox35.TabIndex = 1
        Me.RichTextBox35.Text = "L"
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.RichTextBox36)
        Me.GroupBox19.Controls.Add(Me.RichTextBox37)
        Me.GroupBox19.Location = New System.Drawing.Point(474, 266)
        Me.GroupBox19.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox19.Size = New System.Drawing.Size(43, 102)
        Me.GroupBox19.TabIndex = 24
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "k"
        '
        'RichTextBox36
        '
        Me.RichTextBox36.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox36.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox36.Location = New System.Drawing.Point(16, 33)
        Me.RichTextBox36.Multiline = False
        Me.RichTextBox36.Name = "RichTextBox36"
        Me.RichTextBox36.ReadOnly = True
        Me.RichTextBox36.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox36.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox36.TabIndex = 0
        Me.RichTextBox36.Text = "k"
        '
        'RichTextBox37
        '
        Me.RichTextBox37.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox37.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox37.Location = New System.Drawing.Point(15, 62)
        Me.RichTextBox37.Multiline = False
        Me.RichTextBox37.Name = "RichTextBox37"
        Me.RichTextBox37.ReadOnly = True
        Me.RichTextBox37.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox37.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox37.TabIndex = 1
        Me.RichTextBox37.Text = "K"
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.RichTextBox38)
        Me.GroupBox20.Controls.Add(Me.RichTextBox39)
        Me.GroupBox20.Location = New System.Drawing.Point(417, 266)
        Me.GroupBox20.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox20.Size = New System.Drawing.Size(43, 102)
        Me.GroupBox20.TabIndex = 23
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "J"
        '
        'RichTextBox38
        '
        Me.RichTextBox38.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox38.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox38.Location = New System.Drawing.Point(16, 33)
        Me.RichTextBox38.Multiline = False
        Me.RichTextBox38.Name = "RichTextBox38"
        Me.RichTextBox38.ReadOnly = True
        Me.RichTextBox38.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox38.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox38.TabIndex = 0
        Me.RichTextBox38.Text = "j"
        '
        'RichTextBox39
        '
        Me.RichTextBox39.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox39.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox39.Location = New System.Drawing.Point(15, 62)
        Me.RichTextBox39.Multiline = False
        Me.RichTextBox39.Name = "RichTextBox39"
        Me.RichTextBox39.ReadOnly = True
        Me.RichTextBox39.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox39.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox39.TabIndex = 1
        Me.RichTextBox39.Text = "J"
        '
        'GroupBox21
        '
        Me.GroupBox21.Controls.Add(Me.RichTextBox40)
        Me.GroupBox21.Controls.Add(Me.RichTextBox41)
        Me.GroupBox21.Location = New System.Drawing.Point(360, 266)
        Me.GroupBox21.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox21.Size = New System.Drawing.Size(43, 102)
        Me.GroupBox21.TabIndex = 22
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "h"
        '
        'RichTextBox40
        '
        Me.RichTextBox40.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox40.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox40.Location = New System.Drawing.Point(16, 33)
        Me.RichTextBox40.Multiline = False
        Me.RichTextBox40.Name = "RichTextBox40"
        Me.RichTextBox40.ReadOnly = True
        Me.RichTextBox40.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox40.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox40.TabIndex = 0
        Me.RichTextBox40.Text = "h"
        '
        'RichTextBox41
        '
        Me.RichTextBox41.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox41.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox41.Location = New System.Drawing.Point(15, 62)
        Me.RichTextBox41.Multiline = False
        Me.RichTextBox41.Name = "RichTextBox41"
        Me.RichTextBox41.ReadOnly = True
        Me.RichTextBox41.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox41.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox41.TabIndex = 1
        Me.RichTextBox41.Text = "H"
        '
        'GroupBox22
        '
        Me.GroupBox22.Controls.Add(Me.RichTextBox42)
        Me.GroupBox22.Controls.Add(Me.RichTextBox43)
        Me.GroupBox22.Location = New System.Drawing.Point(303, 266)
        Me.GroupBox22.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox22.Name = "GroupBox22"
        Me.GroupBox22.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox22.Size = New System.Drawing.Size(43, 102)
        Me.GroupBox22.TabIndex = 21
        Me.GroupBox22.TabStop = False
        Me.GroupBox22.Text = "g"
        '
        'RichTextBox42
        '
        Me.RichTextBox42.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox42.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox42.Location = New System.Drawing.Point(16, 33)
        Me.RichTextBox42.Multiline = False
        Me.RichTextBox42.Name = "RichTextBox42"
        Me.RichTextBox42.ReadOnly = True
        Me.RichTextBox42.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox42.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox42.TabIndex = 0
        Me.RichTextBox42.Text = "g"
        '
        'RichTextBox43
        '
        Me.RichTextBox43.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox43.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox43.Location = New System.Drawing.Point(15, 62)
        Me.RichTextBox43.Multiline = False
        Me.RichTextBox43.Name = "RichTextBox43"
        Me.RichTextBox43.ReadOnly = True
        Me.RichTextBox43.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox43.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox43.TabIndex = 1
        Me.RichTextBox43.Text = "G"
        '
        'GroupBox23
        '
        Me.GroupBox23.Controls.Add(Me.RichTextBox44)
        Me.GroupBox23.Controls.Add(Me.RichTextBox45)
        Me.GroupBox23.Location = New System.Drawing.Point(246, 266)
        Me.GroupBox23.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox23.Name = "GroupBox23"
        Me.GroupBox23.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox23.Size = New System.Drawing.Size(43, 102)
        Me.GroupBox23.TabIndex = 20
        Me.GroupBox23.TabStop = False
        Me.GroupBox23.Text = "f"
        '
        'RichTextBox44
        '
        Me.RichTextBox44.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox44.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox44.Location = New System.Drawing.Point(16, 33)
        Me.RichTextBox44.Multiline = False
        Me.RichTextBox44.Name = "RichTextBox44"
        Me.RichTextBox44.ReadOnly = True
        Me.RichTextBox44.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox44.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox44.TabIndex = 0
        Me.RichTextBox44.Text = "f"
        '
        'RichTextBox45
        '
        Me.RichTextBox45.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox45.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox45.Location = New System.Drawing.Point(15, 62)
        Me.RichTextBox45.Multiline = False
        Me.RichTextBox45.Name = "RichTextBox45"
        Me.RichTextBox45.ReadOnly = True
        Me.RichTextBox45.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox45.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox45.TabIndex = 1
        Me.RichTextBox45.Text = "F"
        '
        'GroupBox24
        '
        Me.GroupBox24.Controls.Add(Me.RichTextBox46)
        Me.GroupBox24.Controls.Add(Me.RichTextBox47)
        Me.GroupBox24.Location = New System.Drawing.Point(189, 266)
        Me.GroupBox24.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox24.Name = "GroupBox24"
        Me.GroupBox24.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox24.Size = New System.Drawing.Size(43, 102)
        Me.GroupBox24.TabIndex = 19
        Me.GroupBox24.TabStop = False
        Me.GroupBox24.Text = "d"
        '
        'RichTextBox46
        '
        Me.RichTextBox46.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox46.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox46.Location = New System.Drawing.Point(16, 33)
        Me.RichTextBox46.Multiline = False
        Me.RichTextBox46.Name = "RichTextBox46"
        Me.RichTextBox46.ReadOnly = True
        Me.RichTextBox46.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox46.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox46.TabIndex = 0
        Me.RichTextBox46.Text = "d"
        '
        'RichTextBox47
        '
        Me.RichTextBox47.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox47.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox47.Location = New System.Drawing.Point(15, 62)
        Me.RichTextBox47.Multiline = False
        Me.RichTextBox47.Name = "RichTextBox47"
        Me.RichTextBox47.ReadOnly = True
        Me.RichTextBox47.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox47.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox47.TabIndex = 1
        Me.RichTextBox47.Text = "D"
        '
        'GroupBox25
        '
        Me.GroupBox25.Controls.Add(Me.RichTextBox48)
        Me.GroupBox25.Controls.Add(Me.RichTextBox49)
        Me.GroupBox25.Location = New System.Drawing.Point(132, 266)
        Me.GroupBox25.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox25.Name = "GroupBox25"
        Me.GroupBox25.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox25.Size = New System.Drawing.Size(43, 102)
        Me.GroupBox25.TabIndex = 18
        Me.GroupBox25.TabStop = False
        Me.GroupBox25.Text = "s"
        '
        'RichTextBox48
        '
        Me.RichTextBox48.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox48.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox48.Location = New System.Drawing.Point(16, 33)
        Me.RichTextBox48.Multiline = False
        Me.RichTextBox48.Name = "RichTextBox48"
        Me.RichTextBox48.ReadOnly = True
        Me.RichTextBox48.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox48.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox48.TabIndex = 0
        Me.RichTextBox48.Text = "s"
        '
        'RichTextBox49
        '
        Me.RichTextBox49.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox49.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox49.Location = New System.Drawing.Point(15, 62)
        Me.RichTextBox49.Multiline = False
        Me.RichTextBox49.Name = "RichTextBox49"
        Me.RichTextBox49.ReadOnly = True
        Me.RichTextBox49.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox49.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox49.TabIndex = 1
        Me.RichTextBox49.Text = "S"
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.RichTextBox50)
        Me.GroupBox26.Controls.Add(Me.RichTextBox51)
        Me.GroupBox26.Location = New System.Drawing.Point(75, 266)
        Me.GroupBox26.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox26.Size = New System.Drawing.Size(43, 102)
        Me.GroupBox26.TabIndex = 17
        Me.GroupBox26.TabStop = False
        Me.GroupBox26.Text = "a"
        '
        'RichTextBox50
        '
        Me.RichTextBox50.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox50.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox50.Location = New System.Drawing.Point(16, 33)
        Me.RichTextBox50.Multiline = False
        Me.RichTextBox50.Name = "RichTextBox50"
        Me.RichTextBox50.ReadOnly = True
        Me.RichTextBox50.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox50.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox50.TabIndex = 0
        Me.RichTextBox50.Text = "a"
        '
        'RichTextBox51
        '
        Me.RichTextBox51.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox51.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox51.Location = New System.Drawing.Point(15, 62)
        Me.RichTextBox51.Multiline = False
        Me.RichTextBox51.Name = "RichTextBox51"
        Me.RichTextBox51.ReadOnly = True
        Me.RichTextBox51.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox51.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox51.TabIndex = 1
        Me.RichTextBox51.Text = "A"
        '
        'GroupBox29
        '
        Me.GroupBox29.Controls.Add(Me.RichTextBox56)
        Me.GroupBox29.Controls.Add(Me.RichTextBox57)
        Me.GroupBox29.Location = New System.Drawing.Point(445, 384)
        Me.GroupBox29.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox29.Name = "GroupBox29"
        Me.GroupBox29.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox29.Size = New System.Drawing.Size(43, 102)
        Me.GroupBox29.TabIndex = 32
        Me.GroupBox29.TabStop = False
        Me.GroupBox29.Text = "m"
        '
        'RichTextBox56
        '
        Me.RichTextBox56.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox56.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox56.Location = New System.Drawing.Point(16, 33)
        Me.RichTextBox56.Multiline = False
        Me.RichTextBox56.Name = "RichTextBox56"
        Me.RichTextBox56.ReadOnly = True
        Me.RichTextBox56.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox56.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox56.TabIndex = 0
        Me.RichTextBox56.Text = "m"
        '
        'RichTextBox57
        '
        Me.RichTextBox57.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox57.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox57.Location = New System.Drawing.Point(15, 62)
        Me.RichTextBox57.Multiline = False
        Me.RichTextBox57.Name = "RichTextBox57"
        Me.RichTextBox57.ReadOnly = True
        Me.RichTextBox57.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox57.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox57.TabIndex = 1
        Me.RichTextBox57.Text = "M"
        '
        'GroupBox30
        '
        Me.GroupBox30.Controls.Add(Me.RichTextBox58)
        Me.GroupBox30.Controls.Add(Me.RichTextBox59)
        Me.GroupBox30.Location = New System.Drawing.Point(388, 384)
        Me.GroupBox30.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox30.Name = "GroupBox30"
        Me.GroupBox30.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox30.Size = New System.Drawing.Size(43, 102)
        Me.GroupBox30.TabIndex = 31
        Me.GroupBox30.TabStop = False
        Me.GroupBox30.Text = "n"
        '
        'RichTextBox58
        '
        Me.RichTextBox58.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox58.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox58.Location = New System.Drawing.Point(16, 33)
        Me.RichTextBox58.Multiline = False
        Me.RichTextBox58.Name = "RichTextBox58"
        Me.RichTextBox58.ReadOnly = True
        Me.RichTextBox58.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox58.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox58.TabIndex = 0
        Me.RichTextBox58.Text = "n"
        '
        'RichTextBox59
        '
        Me.RichTextBox59.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox59.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox59.Location = New System.Drawing.Point(15, 62)
        Me.RichTextBox59.Multiline = False
        Me.RichTextBox59.Name = "RichTextBox59"
        Me.RichTextBox59.ReadOnly = True
        Me.RichTextBox59.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox59.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox59.TabIndex = 1
        Me.RichTextBox59.Text = "N"
        '
        'GroupBox31
        '
        Me.GroupBox31.Controls.Add(Me.RichTextBox60)
        Me.GroupBox31.Controls.Add(Me.RichTextBox61)
        Me.GroupBox31.Location = New System.Drawing.Point(331, 384)
        Me.GroupBox31.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox31.Name = "GroupBox31"
        Me.GroupBox31.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox31.Size = New System.Drawing.Size(43, 102)
        Me.GroupBox31.TabIndex = 30
        Me.GroupBox31.TabStop = False
        Me.GroupBox31.Text = "b"
        '
        'RichTextBox60
        '
        Me.RichTextBox60.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox60.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox60.Location = New System.Drawing.Point(16, 33)
        Me.RichTextBox60.Multiline = False
        Me.RichTextBox60.Name = "RichTextBox60"
        Me.RichTextBox60.ReadOnly = True
        Me.RichTextBox60.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox60.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox60.TabIndex = 0
        Me.RichTextBox60.Text = "b"
        '
        'RichTextBox61
        '
        Me.RichTextBox61.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox61.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox61.Location = New System.Drawing.Point(15, 62)
        Me.RichTextBox61.Multiline = False
        Me.RichTextBox61.Name = "RichTextBox61"
        Me.RichTextBox61.ReadOnly = True
        Me.RichTextBox61.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox61.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox61.TabIndex = 1
        Me.RichTextBox61.Text = "B"
        '
        'GroupBox32
        '
        Me.GroupBox32.Controls.Add(Me.RichTextBox62)
        Me.GroupBox32.Controls.Add(Me.RichTextBox63)
        Me.GroupBox32.Location = New System.Drawing.Point(274, 384)
        Me.GroupBox32.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox32.Name = "GroupBox32"
        Me.GroupBox32.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox32.Size = New System.Drawing.Size(43, 102)
        Me.GroupBox32.TabIndex = 29
        Me.GroupBox32.TabStop = False
        Me.GroupBox32.Text = "v"
        '
        'RichTextBox62
        '
        Me.RichTextBox62.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox62.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox62.Location = New System.Drawing.Point(16, 33)
        Me.RichTextBox62.Multiline = False
        Me.RichTextBox62.Name = "RichTextBox62"
        Me.RichTextBox62.ReadOnly = True
        Me.RichTextBox62.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox62.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox62.TabIndex = 0
        Me.RichTextBox62.Text = "v"
        '
        'RichTextBox63
        '
        Me.RichTextBox63.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox63.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox63.Location = New System.Drawing.Point(15, 62)
        Me.RichTextBox63.Multiline = False
        Me.RichTextBox63.Name = "RichTextBox63"
        Me.RichTextBox63.ReadOnly = True
        Me.RichTextBox63.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox63.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox63.TabIndex = 1
        Me.RichTextBox63.Text = "V"
        '
        'GroupBox33
        '
        Me.GroupBox33.Controls.Add(Me.RichTextBox64)
        Me.GroupBox33.Controls.Add(Me.RichTextBox65)
        Me.GroupBox33.Location = New System.Drawing.Point(217, 384)
        Me.GroupBox33.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox33.Name = "GroupBox33"
        Me.GroupBox33.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox33.Size = New System.Drawing.Size(43, 102)
        Me.GroupBox33.TabIndex = 28
        Me.GroupBox33.TabStop = False
        Me.GroupBox33.Text = "c"
        '
        'RichTextBox64
        '
        Me.RichTextBox64.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox64.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox64.Location = New System.Drawing.Point(16, 33)
        Me.RichTextBox64.Multiline = False
        Me.RichTextBox64.Name = "RichTextBox64"
        Me.RichTextBox64.ReadOnly = True
        Me.RichTextBox64.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox64.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox64.TabIndex = 0
        Me.RichTextBox64.Text = "c"
        '
        'RichTextBox65
        '
        Me.RichTextBox65.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox65.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox65.Location = New System.Drawing.Point(15, 62)
        Me.RichTextBox65.Multiline = False
        Me.RichTextBox65.Name = "RichTextBox65"
        Me.RichTextBox65.ReadOnly = True
        Me.RichTextBox65.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox65.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox65.TabIndex = 1
        Me.RichTextBox65.Text = "C"
        '
        'GroupBox34
        '
        Me.GroupBox34.Controls.Add(Me.RichTextBox66)
        Me.GroupBox34.Controls.Add(Me.RichTextBox67)
        Me.GroupBox34.Location = New System.Drawing.Point(160, 384)
        Me.GroupBox34.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox34.Name = "GroupBox34"
        Me.GroupBox34.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox34.Size = New System.Drawing.Size(43, 102)
        Me.GroupBox34.TabIndex = 27
        Me.GroupBox34.TabStop = False
        Me.GroupBox34.Text = "x"
        '
        'RichTextBox66
        '
        Me.RichTextBox66.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox66.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox66.Location = New System.Drawing.Point(16, 33)
        Me.RichTextBox66.Multiline = False
        Me.RichTextBox66.Name = "RichTextBox66"
        Me.RichTextBox66.ReadOnly = True
        Me.RichTextBox66.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox66.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox66.TabIndex = 0
        Me.RichTextBox66.Text = "x"
        '
        'RichTextBox67
        '
        Me.RichTextBox67.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox67.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox67.Location = New System.Drawing.Point(15, 62)
        Me.RichTextBox67.Multiline = False
        Me.RichTextBox67.Name = "RichTextBox67"
        Me.RichTextBox67.ReadOnly = True
        Me.RichTextBox67.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox67.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox67.TabIndex = 1
        Me.RichTextBox67.Text = "X"
        '
        'GroupBox35
        '
        Me.GroupBox35.Controls.Add(Me.RichTextBox68)
        Me.GroupBox35.Controls.Add(Me.RichTextBox69)
        Me.GroupBox35.Location = New System.Drawing.Point(103, 384)
        Me.GroupBox35.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox35.Name = "GroupBox35"
        Me.GroupBox35.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox35.Size = New System.Drawing.Size(43, 102)
        Me.GroupBox35.TabIndex = 26
        Me.GroupBox35.TabStop = False
        Me.GroupBox35.Text = "z"
        '
        'RichTextBox68
        '
        Me.RichTextBox68.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox68.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox68.Location = New System.Drawing.Point(16, 33)
        Me.RichTextBox68.Multiline = False
        Me.RichTextBox68.Name = "RichTextBox68"
        Me.RichTextBox68.ReadOnly = True
        Me.RichTextBox68.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox68.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox68.TabIndex = 0
        Me.RichTextBox68.Text = "z"
        '
        'RichTextBox69
        '
        Me.RichTextBox69.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox69.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox69.Location = New System.Drawing.Point(15, 62)
        Me.RichTextBox69.Multiline = False
        Me.RichTextBox69.Name = "RichTextBox69"
        Me.RichTextBox69.ReadOnly = True
        Me.RichTextBox69.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox69.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox69.TabIndex = 1
        Me.RichTextBox69.Text = "Z"
        '
        'GroupBox27
        '
        Me.GroupBox27.Controls.Add(Me.RichTextBox52)
        Me.GroupBox27.Location = New System.Drawing.Point(13, 25)
        Me.GroupBox27.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox27.Size = New System.Drawing.Size(47, 50)
        Me.GroupBox27.TabIndex = 33
        Me.GroupBox27.TabStop = False
        Me.GroupBox27.Text = "1"
        '
        'RichTextBox52
        '
        Me.RichTextBox52.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox52.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox52.Location = New System.Drawing.Point(10, 22)
        Me.RichTextBox52.Multiline = False
        Me.RichTextBox52.Name = "RichTextBox52"
        Me.RichTextBox52.ReadOnly = True
        Me.RichTextBox52.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox52.Size = New System.Drawing.Size(25, 25)
        Me.RichTextBox52.TabIndex = 0
        Me.RichTextBox52.Text = "1"
        '
        'GroupBox28
        '
        Me.GroupBox28.Controls.Add(Me.RichTextBox53)
        Me.GroupBox28.Location = New System.Drawing.Point(71, 25)
        Me.GroupBox28.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox28.Name = "GroupBox28"
        Me.GroupBox28.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox28.Size = New System.Drawing.Size(47, 50)
        Me.GroupBox28.TabIndex = 34
        Me.GroupBox28.TabStop = False
        Me.GroupBox28.Text = "2"
        '
        'RichTextBox53
        '
        Me.RichTextBox53.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox53.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox53.Location = New System.Drawing.Point(10, 22)
        Me.RichTextBox53.Multiline = False
        Me.RichTextBox53.Name = "RichTextBox53"
        Me.RichTextBox53.ReadOnly = True
        Me.RichTextBox53.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox53.Size = New System.Drawing.Size(25, 25)
        Me.RichTextBox53.TabIndex = 0
        Me.RichTextBox53.Text = "2"
        '
        'GroupBox36
        '
        Me.GroupBox36.Controls.Add(Me.RichTextBox54)
        Me.GroupBox36.Location = New System.Drawing.Point(189, 25)
        Me.GroupBox36.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox36.Name = "GroupBox36"
        Me.GroupBox36.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox36.Size = New System.Drawing.Size(47, 50)
        Me.GroupBox36.TabIndex = 36
        Me.GroupBox36.TabStop = False
        Me.GroupBox36.Text = "4"
        '
        'RichTextBox54
        '
        Me.RichTextBox54.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox54.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox54.Location = New System.Drawing.Point(10, 22)
        Me.RichTextBox54.Multiline = False
        Me.RichTextBox54.Name = "RichTextBox54"
        Me.RichTextBox54.ReadOnly = True
        Me.RichTextBox54.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox54.Size = New System.Drawing.Size(25, 25)
        Me.RichTextBox54.TabIndex = 0
        Me.RichTextBox54.Text = "4"
        '
        'GroupBox37
        '
        Me.GroupBox37.Controls.Add(Me.RichTextBox55)
        Me.GroupBox37.Location = New System.Drawing.Point(131, 25)
        Me.GroupBox37.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox37.Name = "GroupBox37"
        Me.GroupBox37.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox37.Size = New System.Drawing.Size(47, 50)
        Me.GroupBox37.TabIndex = 35
        Me.GroupBox37.TabStop = False
        Me.GroupBox37.Text = "3"
        '
        'RichTextBox55
        '
        Me.RichTextBox55.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox55.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox55.Location = New System.Drawing.Point(10, 22)
        Me.RichTextBox55.Multiline = False
        Me.RichTextBox55.Name = "RichTextBox55"
        Me.RichTextBox55.ReadOnly = True
        Me.RichTextBox55.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox55.Size = New System.Drawing.Size(25, 25)
        Me.RichTextBox55.TabIndex = 0
        Me.RichTextBox55.Text = "3"
        '
        'GroupBox38
        '
        Me.GroupBox38.Controls.Add(Me.RichTextBox70)
        Me.GroupBox38.Location = New System.Drawing.Point(425, 25)
        Me.GroupBox38.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox38.Name = "GroupBox38"
        Me.GroupBox38.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox38.Size = New System.Drawing.Size(47, 50)
        Me.GroupBox38.TabIndex = 40
        Me.GroupBox38.TabStop = False
        Me.GroupBox38.Text = "8"
        '
        'RichTextBox70
        '
        Me.RichTextBox70.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox70.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox70.Location = New System.Drawing.Point(10, 22)
        Me.RichTextBox70.Multiline = False
        Me.RichTextBox70.Name = "RichTextBox70"
        Me.RichTextBox70.ReadOnly = True
        Me.RichTextBox70.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox70.Size = New System.Drawing.Size(25, 25)
        Me.RichTextBox70.TabIndex = 0
        Me.RichTextBox70.Text = "8"
        '
        'GroupBox39
        '
        Me.GroupBox39.Controls.Add(Me.RichTextBox71)
        Me.GroupBox39.Location = New System.Drawing.Point(367, 25)
        Me.GroupBox39.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox39.Name = "GroupBox39"
        Me.GroupBox39.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox39.Size = New System.Drawing.Size(47, 50)
        Me.GroupBox39.TabIndex = 39
        Me.GroupBox39.TabStop = False
        Me.GroupBox39.Text = "7"
        '
        'RichTextBox71
        '
        Me.RichTextBox71.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox71.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox71.Location = New System.Drawing.Point(10, 22)
        Me.RichTextBox71.Multiline = False
        Me.RichTextBox71.Name = "RichTextBox71"
        Me.RichTextBox71.ReadOnly = True
        Me.RichTextBox71.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox71.Size = New System.Drawing.Size(25, 25)
        Me.RichTextBox71.TabIndex = 0
        Me.RichTextBox71.Text = "7"
        '
        'GroupBox40
        '
        Me.GroupBox40.Controls.Add(Me.RichTextBox72)
        Me.GroupBox40.Location = New System.Drawing.Point(307, 25)
        Me.GroupBox40.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox40.Name = "GroupBox40"
        Me.GroupBox40.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox40.Size = New System.Drawing.Size(47, 50)
        Me.GroupBox40.TabIndex = 38
        Me.GroupBox40.TabStop = False
        Me.GroupBox40.Text = "6"
        '
        'RichTextBox72
        '
        Me.RichTextBox72.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox72.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox72.Location = New System.Drawing.Point(10, 22)
        Me.RichTextBox72.Multiline = False
        Me.RichTextBox72.Name = "RichTextBox72"
        Me.RichTextBox72.ReadOnly = True
        Me.RichTextBox72.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox72.Size = New System.Drawing.Size(25, 25)
        Me.RichTextBox72.TabIndex = 0
        Me.RichTextBox72.Text = "6"
        '
        'GroupBox41
        '
        Me.GroupBox41.Controls.Add(Me.RichTextBox73)
        Me.GroupBox41.Location = New System.Drawing.Point(249, 25)
        Me.GroupBox41.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox41.Name = "GroupBox41"
        Me.GroupBox41.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox41.Size = New System.Drawing.Size(47, 50)
        Me.GroupBox41.TabIndex = 37
        Me.GroupBox41.TabStop = False
        Me.GroupBox41.Text = "5"
        '
        'RichTextBox73
        '
        Me.RichTextBox73.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox73.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox73.Location = New System.Drawing.Point(10, 22)
        Me.RichTextBox73.Multiline = False
        Me.RichTextBox73.Name = "RichTextBox73"
        Me.RichTextBox73.ReadOnly = True
        Me.RichTextBox73.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox73.Size = New System.Drawing.Size(25, 25)
        Me.RichTextBox73.TabIndex = 0
        Me.RichTextBox73.Text = "5"
        '
        'GroupBox42
        '
        Me.GroupBox42.Controls.Add(Me.RichTextBox74)
        Me.GroupBox42.Location = New System.Drawing.Point(722, 80)
        Me.GroupBox42.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox42.Name = "GroupBox42"
        Me.GroupBox42.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox42.Size = New System.Drawing.Size(47, 50)
        Me.GroupBox42.TabIndex = 48
        Me.GroupBox42.TabStop = False
        Me.GroupBox42.Text = "|"
        '
        'RichTextBox74
        '
        Me.RichTextBox74.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox74.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox74.Location = New System.Drawing.Point(10, 19)
        Me.RichTextBox74.Multiline = False
        Me.RichTextBox74.Name = "RichTextBox74"
        Me.RichTextBox74.ReadOnly = True
        Me.RichTextBox74.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox74.Size = New System.Drawing.Size(25, 25)
        Me.RichTextBox74.TabIndex = 0
        Me.RichTextBox74.Text = "a|"
        '
        'GroupBox43
        '
        Me.GroupBox43.Controls.Add(Me.RichTextBox75)
        Me.GroupBox43.Location = New System.Drawing.Point(664, 80)
        Me.GroupBox43.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox43.Name = "GroupBox43"
        Me.GroupBox43.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox43.Size = New System.Drawing.Size(47, 50)
        Me.GroupBox43.TabIndex = 47
        Me.GroupBox43.TabStop = False
        Me.GroupBox43.Text = "~"
        '
        'RichTextBox75
        '
        Me.RichTextBox75.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox75.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox75.Location = New System.Drawing.Point(10, 21)
        Me.RichTextBox75.Multiline = False
        Me.RichTextBox75.Name = "RichTextBox75"
        Me.RichTextBox75.ReadOnly = True
        Me.RichTextBox75.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox75.Size = New System.Drawing.Size(25, 25)
        Me.RichTextBox75.TabIndex = 0
        Me.RichTextBox75.Text = "~A"
        '
        'GroupBox44
        '
        Me.GroupBox44.Controls.Add(Me.RichTextBox76)
        Me.GroupBox44.Location = New System.Drawing.Point(604, 80)
        Me.GroupBox44.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox44.Name = "GroupBox44"
        Me.GroupBox44.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox44.Size = New System.Drawing.Size(47, 50)
        Me.GroupBox44.TabIndex = 46
        Me.GroupBox44.TabStop = False
        Me.GroupBox44.Text = "="
        '
        'RichTextBox76
        '
        Me.RichTextBox76.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox76.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox76.Location = New System.Drawing.Point(10, 22)
        Me.RichTextBox76.Multiline = False
        Me.RichTextBox76.Name = "RichTextBox76"
        Me.RichTextBox76.ReadOnly = True
        Me.RichTextBox76.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox76.Size = New System.Drawing.Size(25, 25)
        Me.RichTextBox76.TabIndex = 0
        Me.RichTextBox76.Text = "a="
        '
        'GroupBox45
        '
        Me.GroupBox45.Controls.Add(Me.RichTextBox77)
        Me.GroupBox45.Location = New System.Drawing.Point(722, 25)
        Me.GroupBox45.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox45.Name = "GroupBox45"
        Me.GroupBox45.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox45.Size = New System.Drawing.Size(47, 50)
        Me.GroupBox45.TabIndex = 45
        Me.GroupBox45.TabStop = False
        Me.GroupBox45.Text = "\"
        '
        'RichTextBox77
        '
        Me.RichTextBox77.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox77.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox77.Location = New System.Drawing.Point(10, 22)
        Me.RichTextBox77.Multiline = False
        Me.RichTextBox77.Name = "RichTextBox77"
        Me.RichTextBox77.ReadOnly = True
        Me.RichTextBox77.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox77.Size = New System.Drawing.Size(25, 25)
        Me.RichTextBox77.TabIndex = 0
        Me.RichTextBox77.Text = "\"
        '
        'GroupBox46
        '
        Me.GroupBox46.Controls.Add(Me.RichTextBox78)
        Me.GroupBox46.Location = New System.Drawing.Point(662, 25)
        Me.GroupBox46.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox46.Name = "GroupBox46"
        Me.GroupBox46.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox46.Size = New System.Drawing.Size(47, 50)
        Me.GroupBox46.TabIndex = 44
        Me.GroupBox46.TabStop = False
        Me.GroupBox46.Text = "^"
        '
        'RichTextBox78
        '
        Me.RichTextBox78.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox78.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox78.Location = New System.Drawing.Point(10, 22)
        Me.RichTextBox78.Multiline = False
        Me.RichTextBox78.Name = "RichTextBox78"
        Me.RichTextBox78.ReadOnly = True
        Me.RichTextBox78.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox78.Size = New System.Drawing.Size(25, 25)
        Me.RichTextBox78.TabIndex = 0
        Me.RichTextBox78.Text = "^"
        '
        'GroupBox47
        '
        Me.GroupBox47.Controls.Add(Me.RichTextBox79)
        Me.GroupBox47.Location = New System.Drawing.Point(604, 25)
        Me.GroupBox47.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox47.Name = "GroupBox47"
        Me.GroupBox47.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox47.Size = New System.Drawing.Size(47, 50)
        Me.GroupBox47.TabIndex = 43
        Me.GroupBox47.TabStop = False
        Me.GroupBox47.Text = "-"
        '
        'RichTextBox79
        '
        Me.RichTextBox79.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox79.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox79.Location = New System.Drawing.Point(10, 22)
        Me.RichTextBox79.Multiline = False
        Me.RichTextBox79.Name = "RichTextBox79"
        Me.RichTextBox79.ReadOnly = True
        Me.RichTextBox79.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox79.Size = New System.Drawing.Size(25, 25)
        Me.RichTextBox79.TabIndex = 0
        Me.RichTextBox79.Text = "a-"
        '
        'GroupBox48
        '
        Me.GroupBox48.Controls.Add(Me.RichTextBox80)
        Me.GroupBox48.Location = New System.Drawing.Point(543, 25)
        Me.GroupBox48.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox48.Name = "GroupBox48"
        Me.GroupBox48.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox48.Size = New System.Drawing.Size(47, 50)
        Me.GroupBox48.TabIndex = 42
        Me.GroupBox48.TabStop = False
        Me.GroupBox48.Text = "0"
        '
        'RichTextBox80
        '
        Me.RichTextBox80.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox80.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox80.Location = New System.Drawing.Point(10, 22)
        Me.RichTextBox80.Multiline = False
        Me.RichTextBox80.Name = "RichTextBox80"
        Me.RichTextBox80.ReadOnly = True
        Me.RichTextBox80.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox80.Size = New System.Drawing.Size(25, 25)
        Me.RichTextBox80.TabIndex = 0
        Me.RichTextBox80.Text = "0"
        '
        'GroupBox49
        '
        Me.GroupBox49.Controls.Add(Me.RichTextBox81)
        Me.GroupBox49.Location = New System.Drawing.Point(485, 25)
        Me.GroupBox49.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox49.Name = "GroupBox49"
        Me.GroupBox49.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox49.Size = New System.Drawing.Size(47, 50)
        Me.GroupBox49.TabIndex = 41
        Me.GroupBox49.TabStop = False
        Me.GroupBox49.Text = "9"
        '
        'RichTextBox81
        '
        Me.RichTextBox81.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox81.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox81.Location = New System.Drawing.Point(10, 22)
        Me.RichTextBox81.Multiline = False
        Me.RichTextBox81.Name = "RichTextBox81"
        Me.RichTextBox81.ReadOnly = True
        Me.RichTextBox81.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox81.Size = New System.Drawing.Size(25, 25)
        Me.RichTextBox81.TabIndex = 0
        Me.RichTextBox81.Text = "9"
        '
        'GroupBox51
        '
        Me.GroupBox51.Controls.Add(Me.RichTextBox83)
        Me.GroupBox51.Location = New System.Drawing.Point(485, 80)
        Me.GroupBox51.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox51.Name = "GroupBox51"
        Me.GroupBox51.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox51.Size = New System.Drawing.Size(47, 50)
        Me.GroupBox51.TabIndex = 57
        Me.GroupBox51.TabStop = False
        Me.GroupBox51.Text = ")"
        '
        'RichTextBox83
        '
        Me.RichTextBox83.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox83.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox83.Location = New System.Drawing.Point(10, 22)
        Me.RichTextBox83.Multiline = False
        Me.RichTextBox83.Name = "RichTextBox83"
        Me.RichTextBox83.ReadOnly = True
        Me.RichTextBox83.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox83.Size = New System.Drawing.Size(25, 25)
        Me.RichTextBox83.TabIndex = 0
        Me.RichTextBox83.Text = ")"
        '
        'GroupBox52
        '
        Me.GroupBox52.Controls.Add(Me.RichTextBox84)
        Me.GroupBox52.Location = New System.Drawing.Point(425, 80)
        Me.GroupBox52.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox52.Name = "GroupBox52"
        Me.GroupBox52.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox52.Size = New System.Drawing.Size(47, 50)
        Me.GroupBox52.TabIndex = 56
        Me.GroupBox52.TabStop = False
        Me.GroupBox52.Text = "("
        '
        'RichTextBox84
        '
        Me.RichTextBox84.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox84.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox84.Location = New System.Drawing.Point(10, 22)
        Me.RichTextBox84.Multiline = False
        Me.RichTextBox84.Name = "RichTextBox84"
        Me.RichTextBox84.ReadOnly = True
        Me.RichTextBox84.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox84.Size = New System.Drawing.Size(25, 25)
        Me.RichTextBox84.TabIndex = 0
        Me.RichTextBox84.Text = "("
        '
        'GroupBox53
        '
        Me.GroupBox53.Controls.Add(Me.RichTextBox85)
        Me.GroupBox53.Location = New System.Drawing.Point(367, 80)
        Me.GroupBox53.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox53.Name = "GroupBox53"
        Me.GroupBox53.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox53.Size = New System.Drawing.Size(47, 50)
        Me.GroupBox53.TabIndex = 55
        Me.GroupBox53.TabStop = False
        Me.GroupBox53.Text = "'"
        '
        'RichTextBox85
        '
        Me.RichTextBox85.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox85.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox85.Location = New System.Drawing.Point(10, 22)
        Me.RichTextBox85.Multiline = False
        Me.RichTextBox85.Name = "RichTextBox85"
        Me.RichTextBox85.ReadOnly = True
        Me.RichTextBox85.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox85.Size = New System.Drawing.Size(25, 25)
        Me.RichTextBox85.TabIndex = 0
        Me.RichTextBox85.Text = "a'"
        '
        'GroupBox54
        '
        Me.GroupBox54.Controls.Add(Me.RichTextBox86)
        Me.GroupBox54.Location = New System.Drawing.Point(307, 80)
        Me.GroupBox54.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox54.Name = "GroupBox54"
        Me.GroupBox54.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox54.Size = New System.Drawing.Size(47, 50)
        Me.GroupBox54.TabIndex = 54
        Me.GroupBox54.TabStop = False
        Me.GroupBox54.Text = "＆"
        '
        'RichTextBox86
        '
        Me.RichTextBox86.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox86.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox86.Location = New System.Drawing.Point(10, 22)
        Me.RichTextBox86.Multiline = False
        Me.RichTextBox86.Name = "RichTextBox86"
        Me.RichTextBox86.ReadOnly = True
        Me.RichTextBox86.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox86.Size = New System.Drawing.Size(25, 25)
        Me.RichTextBox86.TabIndex = 0
        Me.RichTextBox86.Text = "&"
        '
        'GroupBox55
        '
        Me.GroupBox55.Controls.Add(Me.RichTextBox87)
        Me.GroupBox55.Font = New System.Drawing.Font("Arial", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.GroupBox55.Location = New System.Drawing.Point(249, 80)
        Me.GroupBox55.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox55.Name = "GroupBox55"
        Me.GroupBox55.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox55.Size = New System.Drawing.Size(47, 50)
        Me.GroupBox55.TabIndex = 53
        Me.GroupBox55.TabStop = False
        Me.GroupBox55.Text = "%"
        '
        'RichTextBox87
        '
        Me.RichTextBox87.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox87.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox87.Location = New System.Drawing.Point(10, 22)
        Me.RichTextBox87.Multiline = False
        Me.RichTextBox87.Name = "RichTextBox87"
        Me.RichTextBox87.ReadOnly = True
        Me.RichTextBox87.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox87.Size = New System.Drawing.Size(25, 25)
        Me.RichTextBox87.TabIndex = 0
        Me.RichTextBox87.Text = "%"
        '
        'GroupBox56
        '
        Me.GroupBox56.Controls.Add(Me.RichTextBox88)
        Me.GroupBox56.Location = New System.Drawing.Point(189, 80)
        Me.GroupBox56.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox56.Name = "GroupBox56"
        Me.GroupBox56.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox56.Size = New System.Drawing.Size(47, 50)
        Me.GroupBox56.TabIndex = 52
        Me.GroupBox56.TabStop = False
        Me.GroupBox56.Text = "$"
        '
        'RichTextBox88
        '
        Me.RichTextBox88.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox88.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox88.Location = New System.Drawing.Point(10, 22)
        Me.RichTextBox88.Multiline = False
        Me.RichTextBox88.Name = "RichTextBox88"
        Me.RichTextBox88.ReadOnly = True
        Me.RichTextBox88.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox88.Size = New System.Drawing.Size(25, 25)
        Me.RichTextBox88.TabIndex = 0
        Me.RichTextBox88.Text = "$"
        '
        'GroupBox57
        '
        Me.GroupBox57.Controls.Add(Me.RichTextBox89)
        Me.GroupBox57.Location = New System.Drawing.Point(131, 80)
        Me.GroupBox57.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox57.Name = "GroupBox57"
        Me.GroupBox57.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox57.Size = New System.Drawing.Size(47, 50)
        Me.GroupBox57.TabIndex = 51
        Me.GroupBox57.TabStop = False
        Me.GroupBox57.Text = "#"
        '
        'RichTextBox89
        '
        Me.RichTextBox89.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox89.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox89.Location = New System.Drawing.Point(10, 22)
        Me.RichTextBox89.Multiline = False
        Me.RichTextBox89.Name = "RichTextBox89"
        Me.RichTextBox89.ReadOnly = True
        Me.RichTextBox89.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox89.Size = New System.Drawing.Size(25, 25)
        Me.RichTextBox89.TabIndex = 0
        Me.RichTextBox89.Text = "#"
        '
        'GroupBox58
        '
        Me.GroupBox58.Controls.Add(Me.RichTextBox90)
        Me.GroupBox58.Location = New System.Drawing.Point(71, 80)
        Me.GroupBox58.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox58.Name = "GroupBox58"
        Me.GroupBox58.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox58.Size = New System.Drawing.Size(47, 50)
        Me.GroupBox58.TabIndex = 50
        Me.GroupBox58.TabStop = False
        Me.GroupBox58.Text = """"
        '
        'RichTextBox90
        '
        Me.RichTextBox90.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox90.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox90.Location = New System.Drawing.Point(10, 22)
        Me.RichTextBox90.Multiline = False
        Me.RichTextBox90.Name = "RichTextBox90"
        Me.RichTextBox90.ReadOnly = True
        Me.RichTextBox90.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox90.Size = New System.Drawing.Size(25, 25)
        Me.RichTextBox90.TabIndex = 0
        Me.RichTextBox90.Text = """A"
        '
        'GroupBox59
        '
        Me.GroupBox59.Controls.Add(Me.RichTextBox91)
        Me.GroupBox59.Location = New System.Drawing.Point(13, 80)
        Me.GroupBox59.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox59.Name = "GroupBox59"
        Me.GroupBox59.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox59.Size = New System.Drawing.Size(47, 50)
        Me.GroupBox59.TabIndex = 49
        Me.GroupBox59.TabStop = False
        Me.GroupBox59.Text = "!"
        '
        'RichTextBox91
        '
        Me.RichTextBox91.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox91.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox91.Location = New System.Drawing.Point(10, 22)
        Me.RichTextBox91.Multiline = False
        Me.RichTextBox91.Name = "RichTextBox91"
        Me.RichTextBox91.ReadOnly = True
        Me.RichTextBox91.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox91.Size = New System.Drawing.Size(25, 25)
        Me.RichTextBox91.TabIndex = 0
        Me.RichTextBox91.Text = "!"
        '
        'GroupBox11
        '
        Me.GroupBox11.Controls.Add(Me.RichTextBox19)
        Me.GroupBox11.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox11.Location = New System.Drawing.Point(682, 199)
        Me.GroupBox11.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox11.Name = "GroupBox11"
        Me.GroupBox11.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox11.Size = New System.Drawing.Size(47, 50)
        Me.GroupBox11.TabIndex = 62
        Me.GroupBox11.TabStop = False
        Me.GroupBox11.Text = "["
        '
        'RichTextBox19
        '
        Me.RichTextBox19.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox19.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox19.Location = New System.Drawing.Point(10, 22)
        Me.RichTextBox19.Multiline = False
        Me.RichTextBox19.Name = "RichTextBox19"
        Me.RichTextBox19.ReadOnly = True
        Me.RichTextBox19.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox19.Size = New System.Drawing.Size(25, 25)
        Me.RichTextBox19.TabIndex = 0
        Me.RichTextBox19.Text = "a["
        '
        'GroupBox12
        '
        Me.GroupBox12.Controls.Add(Me.RichTextBox20)
        Me.GroupBox12.Location = New System.Drawing.Point(622, 199)
        Me.GroupBox12.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox12.Name = "GroupBox12"
        Me.GroupBox12.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox12.Size = New System.Drawing.Size(47, 50)
        Me.GroupBox12.TabIndex = 61
        Me.GroupBox12.TabStop = False
        Me.GroupBox12.Text = "@"
        '
        'RichTextBox20
        '
        Me.RichTextBox20.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox20.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox20.Location = New System.Drawing.Point(10, 22)
        Me.RichTextBox20.Multiline = False
        Me.RichTextBox20.Name = "RichTextBox20"
        Me.RichTextBox20.ReadOnly = True
        Me.RichTextBox20.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox20.Size = New System.Drawing.Size(25, 25)
        Me.RichTextBox20.TabIndex = 0
        Me.RichTextBox20.Text = "@"
        '
        'GroupBox14
        '
        Me.GroupBox14.Controls.Add(Me.RichTextBox22)
        Me.GroupBox14.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox14.Location = New System.Drawing.Point(680, 146)
        Me.GroupBox14.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox14.Name = "GroupBox14"
        Me.GroupBox14.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox14.Size = New System.Drawing.Size(47, 50)
        Me.GroupBox14.TabIndex = 59
        Me.GroupBox14.TabStop = False
        Me.GroupBox14.Text = "{"
        '
        'RichTextBox22
        '
        Me.RichTextBox22.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox22.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox22.Location = New System.Drawing.Point(10, 22)
        Me.RichTextBox22.Multiline = False
        Me.RichTextBox22.Name = "RichTextBox22"
        Me.RichTextBox22.ReadOnly = True
        Me.RichTextBox22.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox22.Size = New System.Drawing.Size(25, 25)
        Me.RichTextBox22.TabIndex = 0
        Me.RichTextBox22.Text = "{A"
        '
        'GroupBox15
        '
        Me.GroupBox15.Controls.Add(Me.RichTextBox23)
        Me.GroupBox15.Location = New System.Drawing.Point(622, 146)
        Me.GroupBox15.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox15.Name = "GroupBox15"
        Me.GroupBox15.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox15.Size = New System.Drawing.Size(47, 50)
        Me.GroupBox15.TabIndex = 58
        Me.GroupBox15.TabStop = False
        Me.GroupBox15.Text = "`"
        '
        'RichTextBox23
        '
        Me.RichTextBox23.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox23.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox23.Location = New System.Drawing.Point(10, 22)
        Me.RichTextBox23.Multiline = False
        Me.RichTextBox23.Name = "RichTextBox23"
        Me.RichTextBox23.ReadOnly = True
        Me.RichTextBox23.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox23.Size = New System.Drawing.Size(25, 25)
        Me.RichTextBox23.TabIndex = 0
        Me.RichTextBox23.Text = "a`"
        '
        'GroupBox50
        '
        Me.GroupBox50.Controls.Add(Me.RichTextBox25)
        Me.GroupBox50.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox50.Location = New System.Drawing.Point(706, 316)
        Me.GroupBox50.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox50.Name = "GroupBox50"
        Me.GroupBox50.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox50.Size = New System.Drawing.Size(47, 50)
        Me.GroupBox50.TabIndex = 71
        Me.GroupBox50.TabStop = False
        Me.GroupBox50.Text = "]"
        '
        'RichTextBox25
        '
        Me.RichTextBox25.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox25.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox25.Location = New System.Drawing.Point(10, 22)
        Me.RichTextBox25.Multiline = False
        Me.RichTextBox25.Name = "RichTextBox25"
        Me.RichTextBox25.ReadOnly = True
        Me.RichTextBox25.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox25.Size = New System.Drawing.Size(25, 25)
        Me.RichTextBox25.TabIndex = 0
        Me.RichTextBox25.Text = "}A"
        '
        'GroupBox60
        '
        Me.GroupBox60.Controls.Add(Me.RichTextBox26)
        Me.GroupBox60.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox60.Location = New System.Drawing.Point(648, 316)
        Me.GroupBox60.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox60.Name = "GroupBox60"
        Me.GroupBox60.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox60.Size = New System.Drawing.Size(47, 50)
        Me.GroupBox60.TabIndex = 70
        Me.GroupBox60.TabStop = False
        Me.GroupBox60.Text = ":"
        '
        'RichTextBox26
        '
        Me.RichTextBox26.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox26.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox26.Location = New System.Drawing.Point(10, 23)
        Me.RichTextBox26.Multiline = False
        Me.RichTextBox26.Name = "RichTextBox26"
        Me.RichTextBox26.ReadOnly = True
        Me.RichTextBox26.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox26.Size = New System.Drawing.Size(25, 25)
        Me.RichTextBox26.TabIndex = 0
        Me.RichTextBox26.Text = ":A"
        '
        'GroupBox61
        '
        Me.GroupBox61.Controls.Add(Me.RichTextBox27)
        Me.GroupBox61.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox61.Location = New System.Drawing.Point(588, 315)
        Me.GroupBox61.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox61.Name = "GroupBox61"
        Me.GroupBox61.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox61.Size = New System.Drawing.Size(47, 50)
        Me.GroupBox61.TabIndex = 69
        Me.GroupBox61.TabStop = False
        Me.GroupBox61.Text = ";"
        '
        'RichTextBox27
        '
        Me.RichTextBox27.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox27.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox27.Location = New System.Drawing.Point(10, 22)
        Me.RichTextBox27.Multiline = False
        Me.RichTextBox27.Name = "RichTextBox27"
        Me.RichTextBox27.ReadOnly = True
        Me.RichTextBox27.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox27.Size = New System.Drawing.Size(25, 25)
        Me.RichTextBox27.TabIndex = 0
        Me.RichTextBox27.Text = "a;"
        '
        'GroupBox62
        '
        Me.GroupBox62.Controls.Add(Me.RichTextBox28)
        Me.GroupBox62.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox62.Location = New System.Drawing.Point(706, 265)
        Me.GroupBox62.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox62.Name = "GroupBox62"
        Me.GroupBox62.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox62.Size = New System.Drawing.Size(47, 50)
        Me.GroupBox62.TabIndex = 68
        Me.GroupBox62.TabStop = False
        Me.GroupBox62.Text = "}"
        '
        'RichTextBox28
        '
        Me.RichTextBox28.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox28.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox28.Location = New System.Drawing.Point(10, 22)
        Me.RichTextBox28.Multiline = False
        Me.RichTextBox28.Name = "RichTextBox28"
        Me.RichTextBox28.ReadOnly = True
        Me.RichTextBox28.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox28.Size = New System.Drawing.Size(25, 25)
        Me.RichTextBox28.TabIndex = 0
        Me.RichTextBox28.Text = "}A"
        '
        'GroupBox63
        '
        Me.GroupBox63.Controls.Add(Me.RichTextBox29)
        Me.GroupBox63.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox63.Location = New System.Drawing.Point(646, 265)
        Me.GroupBox63.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox63.Name = "GroupBox63"
        Me.GroupBox63.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox63.Size = New System.Drawing.Size(47, 50)
        Me.GroupBox63.TabIndex = 67
        Me.GroupBox63.TabStop = False
        Me.GroupBox63.Text = "*"
        '
        'RichTextBox29
        '
        Me.RichTextBox29.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox29.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox29.Location = New System.Drawing.Point(10, 22)
        Me.RichTextBox29.Multiline = False
        Me.RichTextBox29.Name = "RichTextBox29"
        Me.RichTextBox29.ReadOnly = True
        Me.RichTextBox29.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox29.Size = New System.Drawing.Size(25, 25)
        Me.RichTextBox29.TabIndex = 0
        Me.RichTextBox29.Text = "*"
        '
        'GroupBox64
        '
        Me.GroupBox64.Controls.Add(Me.RichTextBox30)
        Me.GroupBox64.Location = New System.Drawing.Point(588, 265)
        Me.GroupBox64.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox64.Name = "GroupBox64"
        Me.GroupBox64.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox64.Size = New System.Drawing.Size(47, 50)
        Me.GroupBox64.TabIndex = 66
        Me.GroupBox64.TabStop = False
        Me.GroupBox64.Text = "+"
        '
        'RichTextBox30
        '
        Me.RichTextBox30.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox30.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox30.Location = New System.Drawing.Point(10, 20)
        Me.RichTextBox30.Multiline = False
        Me.RichTextBox30.Name = "RichTextBox30"
        Me.RichTextBox30.ReadOnly = True
        Me.RichTextBox30.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox30.Size = New System.Drawing.Size(25, 25)
        Me.RichTextBox30.TabIndex = 0
        Me.RichTextBox30.Text = "+A"
        '
        'GroupBox1
        '
        Me.GroupBox1.Controls.Add(Me.RichTextBox1)
        Me.GroupBox1.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox1.Location = New System.Drawing.Point(624, 436)
        Me.GroupBox1.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox1.Name = "GroupBox1"
        Me.GroupBox1.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox1.Size = New System.Drawing.Size(47, 50)
        Me.GroupBox1.TabIndex = 77
        Me.GroupBox1.TabStop = False
        Me.GroupBox1.Text = "/"
        '
        'RichTextBox1
        '
        Me.RichTextBox1.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox1.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox1.Location = New System.Drawing.Point(10, 22)
        Me.RichTextBox1.Multiline = False
        Me.RichTextBox1.Name = "RichTextBox1"
        Me.RichTextBox1.ReadOnly = True
        Me.RichTextBox1.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox1.Size = New System.Drawing.Size(25, 25)
        Me.RichTextBox1.TabIndex = 0
        Me.RichTextBox1.Text = "a/"
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.RichTextBox18)
        Me.GroupBox10.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox10.Location = New System.Drawing.Point(566, 436)
        Me.GroupBox10.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox10.Size = New System.Drawing.Size(47, 50)
        Me.GroupBox10.TabIndex = 76
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "."
        '
        'RichTextBox18
        '
        Me.RichTextBox18.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox18.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox18.Location = New System.Drawing.Point(10, 22)
        Me.RichTextBox18.Multiline = False
        Me.RichTextBox18.Name = "RichTextBox18"
        Me.RichTextBox18.ReadOnly = True
        Me.RichTextBox18.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox18.Size = New System.Drawing.Size(25, 25)
        Me.RichTextBox18.TabIndex = 0
        Me.RichTextBox18.Text = "a."
        '
        'GroupBox13
        '
        Me.GroupBox13.Controls.Add(Me.RichTextBox21)
        Me.GroupBox13.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox13.Location = New System.Drawing.Point(506, 436)
        Me.GroupBox13.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox13.Name = "GroupBox13"
        Me.GroupBox13.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox13.Size = New System.Drawing.Size(47, 50)
        Me.GroupBox13.TabIndex = 75
        Me.GroupBox13.TabStop = False
        Me.GroupBox13.Text = ","
        '
        'RichTextBox21
        '
        Me.RichTextBox21.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox21.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox21.Location = New System.Drawing.Point(10, 22)
        Me.RichTextBox21.Multiline = False
        Me.RichTextBox21.Name = "RichTextBox21"
        Me.RichTextBox21.ReadOnly = True
        Me.RichTextBox21.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox21.Size = New System.Drawing.Size(25, 25)
        Me.RichTextBox21.TabIndex = 0
        Me.RichTextBox21.Text = "a,"
        '
        'GroupBox16
        '
        Me.GroupBox16.Controls.Add(Me.RichTextBox24)
        Me.GroupBox16.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox16.Location = New System.Drawing.Point(624, 384)
        Me.GroupBox16.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox16.Name = "GroupBox16"
        Me.GroupBox16.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox16.Size = New System.Drawing.Size(47, 50)
        Me.GroupBox16.TabIndex = 74
        Me.GroupBox16.TabStop = False
        Me.GroupBox16.Text = "?"
        '
        'RichTextBox24
        '
        Me.RichTextBox24.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox24.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox24.Location = New System.Drawing.Point(10, 22)
        Me.RichTextBox24.Multiline = False
        Me.RichTextBox24.Name = "RichTextBox24"
        Me.RichTextBox24.ReadOnly = True
        Me.RichTextBox24.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox24.Size = New System.Drawing.Size(25, 25)
        Me.RichTextBox24.TabIndex = 0
        Me.RichTextBox24.Text = "a?"
        '
        'GroupBox65
        '
        Me.GroupBox65.Controls.Add(Me.RichTextBox31)
        Me.GroupBox65.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox65.Location = New System.Drawing.Point(564, 384)
        Me.GroupBox65.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox65.Name = "GroupBox65"
        Me.GroupBox65.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox65.Size = New System.Drawing.Size(47, 50)
        Me.GroupBox65.TabIndex = 73
        Me.GroupBox65.TabStop = False
        Me.GroupBox65.Text = ">"
        '
        'RichTextBox31
        '
        Me.RichTextBox31.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox31.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox31.Location = New System.Drawing.Point(10, 22)
        Me.RichTextBox31.Multiline = False
        Me.RichTextBox31.Name = "RichTextBox31"
        Me.RichTextBox31.ReadOnly = True
        Me.RichTextBox31.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox31.Size = New System.Drawing.Size(25, 25)
        Me.RichTextBox31.TabIndex = 0
        Me.RichTextBox31.Text = "a>"
        '
        'GroupBox66
        '
        Me.GroupBox66.Controls.Add(Me.RichTextBox82)
        Me.GroupBox66.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox66.Location = New System.Drawing.Point(506, 384)
        Me.GroupBox66.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox66.Name = "GroupBox66"
        Me.GroupBox66.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox66.Size = New System.Drawing.Size(47, 50)
        Me.GroupBox66.TabIndex = 72
        Me.GroupBox66.TabStop = False
        Me.GroupBox66.Text = "<"
        '
        'RichTextBox82
        '
        Me.RichTextBox82.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox82.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox82.Location = New System.Drawing.Point(10, 22)
        Me.RichTextBox82.Multiline = False
        Me.RichTextBox82.Name = "RichTextBox82"
        Me.RichTextBox82.ReadOnly = True
        Me.RichTextBox82.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox82.Size = New System.Drawing.Size(25, 25)
        Me.RichTextBox82.TabIndex = 0
        Me.RichTextBox82.Text = "a<"
        '
        'GroupBox68
        '
        Me.GroupBox68.Controls.Add(Me.RichTextBox93)
        Me.GroupBox68.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox68.Location = New System.Drawing.Point(685, 384)
        Me.GroupBox68.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox68.Name = "GroupBox68"
        Me.GroupBox68.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox68.Size = New System.Drawing.Size(47, 50)
        Me.GroupBox68.TabIndex = 78
        Me.GroupBox68.TabStop = False
        Me.GroupBox68.Text = "_"
        '
        'RichTextBox93
        '
        Me.RichTextBox93.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox93.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox93.Location = New System.Drawing.Point(10, 22)
        Me.RichTextBox93.Multiline = False
        Me.RichTextBox93.Name = "RichTextBox93"
        Me.RichTextBox93.ReadOnly = True
        Me.RichTextBox93.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox93.Size = New System.Drawing.Size(25, 25)
        Me.RichTextBox93.TabIndex = 0
        Me.RichTextBox93.Text = "_A"
        '
        'StatusStrip1
        '
        Me.StatusStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {Me.ToolStripStatusLabel1})
        Me.StatusStrip1.Location = New System.Drawing.Point(0, 507)
        Me.StatusStrip1.Name = "StatusStrip1"
        Me.StatusStrip1.Size = New System.Drawing.Size(792, 22)
        Me.StatusStrip1.TabIndex = 79
        Me.StatusStrip1.Text = "StatusStrip1"
        '
        'ToolStripStatusLabel1
        '
        Me.ToolStripStatusLabel1.Name = "ToolStripStatusLabel1"
        Me.ToolStripStatusLabel1.Size = New System.Drawing.Size(236, 17)
        Me.ToolStripStatusLabel1.Text = "JCBRGK1.TTF (C)例示フォント協会"
        '
        'GroupBox67
        '
        Me.GroupBox67.Controls.Add(Me.RichTextBox92)
        Me.GroupBox67.Controls.Add(Me.RichTextBox94)
        Me.GroupBox67.Location = New System.Drawing.Point(392, 148)
        Me.GroupBox67.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox67.Name = "GroupBox67"
        Me.GroupBox67.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox67.Size = New System.Drawing.Size(43, 102)
        Me.GroupBox67.TabIndex = 80
        Me.GroupBox67.TabStop = False
        Me.GroupBox67.Text = "u"
        '
        'RichTextBox92
        '
        Me.RichTextBox92.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox92.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox92.Location = New System.Drawing.Point(16, 33)
        Me.RichTextBox92.Multiline = False
        Me.RichTextBox92.Name = "RichTextBox92"
        Me.RichTextBox92.ReadOnly = True
        Me.RichTextBox92.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox92.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox92.TabIndex = 0
        Me.RichTextBox92.Text = "u"
        '
        'RichTextBox94
        '
        Me.RichTextBox94.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox94.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox94.Location = New System.Drawing.Point(15, 62)
        Me.RichTextBox94.Multiline = False
        Me.RichTextBox94.Name = "RichTextBox94"
        Me.RichTextBox94.ReadOnly = True
        Me.RichTextBox94.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox94.Size = New System.Drawing.Size(24, 24)
        Me.RichTextBox94.TabIndex = 1
        Me.RichTextBox94.Text = "U"
        '
        'GroupBox69
        '
        Me.GroupBox69.Controls.Add(Me.RichTextBox95)
        Me.GroupBox69.Font = New System.Drawing.Font("MS UI Gothic", 14.25!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.GroupBox69.Location = New System.Drawing.Point(685, 436)
        Me.GroupBox69.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox69.Name = "GroupBox69"
        Me.GroupBox69.Padding = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.GroupBox69.Size = New System.Drawing.Size(47, 50)
        Me.GroupBox69.TabIndex = 81
        Me.GroupBox69.TabStop = False
        Me.GroupBox69.Text = "~"
        '
        'RichTextBox95
        '
        Me.RichTextBox95.BorderStyle = System.Windows.Forms.BorderStyle.None
        Me.RichTextBox95.Font = New System.Drawing.Font("jcbrGk1", 18.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(0, Byte))
        Me.RichTextBox95.Location = New System.Drawing.Point(10, 22)
        Me.RichTextBox95.Multiline = False
        Me.RichTextBox95.Name = "RichTextBox95"
        Me.RichTextBox95.ReadOnly = True
        Me.RichTextBox95.ScrollBars = System.Windows.Forms.RichTextBoxScrollBars.None
        Me.RichTextBox95.Size = New System.Drawing.Size(25, 25)
        Me.RichTextBox95.TabIndex = 0
        Me.RichTextBox95.Text = "~A"
        '
        'GreekKeyForm01
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(13.0!, 24.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Font
        Me.ClientSize = New System.Drawing.Size(792, 529)
        Me.Controls.Add(Me.GroupBox69)
        Me.Controls.Add(Me.GroupBox67)
        Me.Controls.Add(Me.StatusStrip1)
        Me.Controls.Add(Me.GroupBox68)
        Me.Controls.Add(Me.GroupBox1)
        Me.Controls.Add(Me.GroupBox10)
        Me.Controls.Add(Me.GroupBox13)
        Me.Controls.Add(Me.GroupBox16)
        Me.Controls.Add(Me.GroupBox65)
        Me.Controls.Add(Me.GroupBox66)
        Me.Controls.Add(Me.GroupBox50)
        Me.Controls.Add(Me.GroupBox60)
        Me.Controls.Add(Me.GroupBox61)
        Me.Controls.Add(Me.GroupBox62)
        Me.Controls.Add(Me.GroupBox63)
        Me.Controls.Add(Me.GroupBox64)
        Me.Controls.Add(Me.GroupBox11)
        Me.Controls.Add(Me.GroupBox12)
        Me.Controls.Add(Me.GroupBox14)
        Me.Controls.Add(Me.GroupBox15)
        Me.Controls.Add(Me.GroupBox51)
        Me.Controls.Add(Me.GroupBox52)
        Me.Controls.Add(Me.GroupBox53)
        Me.Controls.Add(Me.GroupBox54)
        Me.Controls.Add(Me.GroupBox55)
        Me.Controls.Add(Me.GroupBox56)
        Me.Controls.Add(Me.GroupBox57)
        Me.Controls.Add(Me.GroupBox58)
        Me.Controls.Add(Me.GroupBox59)
        Me.Controls.Add(Me.GroupBox42)
        Me.Controls.Add(Me.GroupBox43)
        Me.Controls.Add(Me.GroupBox44)
        Me.Controls.Add(Me.GroupBox45)
        Me.Controls.Add(Me.GroupBox46)
        Me.Controls.Add(Me.GroupBox47)
        Me.Controls.Add(Me.GroupBox48)
        Me.Controls.Add(Me.GroupBox49)
        Me.Controls.Add(Me.GroupBox38)
        Me.Controls.Add(Me.GroupBox39)
        Me.Controls.Add(Me.GroupBox40)
        Me.Controls.Add(Me.GroupBox41)
        Me.Controls.Add(Me.GroupBox36)
        Me.Controls.Add(Me.GroupBox37)
        Me.Controls.Add(Me.GroupBox28)
        Me.Controls.Add(Me.GroupBox27)
        Me.Controls.Add(Me.GroupBox29)
        Me.Controls.Add(Me.GroupBox30)
        Me.Controls.Add(Me.GroupBox31)
        Me.Controls.Add(Me.GroupBox32)
        Me.Controls.Add(Me.GroupBox33)
        Me.Controls.Add(Me.GroupBox34)
        Me.Controls.Add(Me.GroupBox35)
        Me.Controls.Add(Me.GroupBox18)
        Me.Controls.Add(Me.GroupBox19)
        Me.Controls.Add(Me.GroupBox20)
        Me.Controls.Add(Me.GroupBox21)
        Me.Controls.Add(Me.GroupBox22)
        Me.Controls.Add(Me.GroupBox23)
        Me.Controls.Add(Me.GroupBox24)
        Me.Controls.Add(Me.GroupBox25)
        Me.Controls.Add(Me.GroupBox26)
        Me.Controls.Add(Me.GroupBox17)
        Me.Controls.Add(Me.GroupBox6)
        Me.Controls.Add(Me.GroupBox7)
        Me.Controls.Add(Me.GroupBox8)
        Me.Controls.Add(Me.GroupBox9)
        Me.Controls.Add(Me.GroupBox4)
        Me.Controls.Add(Me.GroupBox5)
        Me.Controls.Add(Me.GroupBox3)
        Me.Controls.Add(Me.GroupBox2)
        Me.Font = New System.Drawing.Font("MS UI Gothic", 18.0!, System.Drawing.FontStyle.Regular, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.Fixed3D
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.Margin = New System.Windows.Forms.Padding(7, 6, 7, 6)
        Me.MaximizeBox = False
        Me.MinimizeBox = False
        Me.Name = "GreekKeyForm01"
        Me.ShowInTaskbar = False
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "JCBRGK1.TTF 日本語キーボード対応表"
        Me.GroupBox2.ResumeLayout(False)
        Me.GroupBox3.ResumeLayout(False)
        Me.GroupBox4.ResumeLayout(False)
        Me.GroupBox5.ResumeLayout(False)
        Me.GroupBox6.ResumeLayout(False)
        Me.GroupBox7.ResumeLayout(False)
        Me.GroupBox8.ResumeLayout(False)
        Me.GroupBox9.ResumeLayout(False)
        Me.GroupBox17.ResumeLayout(False)
        Me.GroupBox18.ResumeLayout(False)
        Me.GroupBox19.ResumeLayout(False)
        Me.GroupBox20.ResumeLayout(False)
        Me.GroupBox21.ResumeLayout(False)
        Me.GroupBox22.ResumeLayout(False)
        Me.GroupBox23.ResumeLayout(False)
        Me.GroupBox24.ResumeLayout(False)
        Me.GroupBox25.ResumeLayout(False)
        Me.GroupBox26.ResumeLayout(False)
        Me.GroupBox29.ResumeLayout(False)
        Me.GroupBox30.ResumeLayout(False)
        Me.GroupBox31.ResumeLayout(False)
        Me.GroupBox32.ResumeLayout(False)
        Me.GroupBox33.ResumeLayout(False)
        Me.GroupBox34.ResumeLayout(False)
        Me.GroupBox35.ResumeLayout(False)
        Me.GroupBox27.ResumeLayout(False)
        Me.GroupBox28.ResumeLayout(False)
        Me.GroupBox36.ResumeLayout(False)
        Me.GroupBox37.ResumeLayout(False)
        Me.GroupBox38.ResumeLayout(False)
        Me.GroupBox39.ResumeLayout(False)
        Me.GroupBox40.ResumeLayout(False)
        Me.GroupBox41.ResumeLayout(False)
        Me.GroupBox42.ResumeLayout(False)
        Me.GroupBox43.ResumeLayout(False)
        Me.GroupBox44.ResumeLayout(False)
        Me.GroupBox45.ResumeLayout(False)
        Me.GroupBox46.ResumeLayout(False)
        Me.GroupBox47.ResumeLayout(False)
        Me.GroupBox48.ResumeLayout(False)
        Me.GroupBox49.ResumeLayout(False)
        Me.GroupBox51.ResumeLayout(False)
        Me.GroupBox52.ResumeLayout(False)
        Me.GroupBox53.ResumeLayout(False)
        Me.GroupBox54.ResumeLayout(False)
        Me.GroupBox55.ResumeLayout(False)
        Me.GroupBox56.ResumeLayout(False)
        Me.GroupBox57.ResumeLayout(False)
        Me.GroupBox58.ResumeLayout(False)
        Me.GroupBox59.ResumeLayout(False)
        Me.GroupBox11.ResumeLayout(False)
        Me.GroupBox12.ResumeLayout(False)
        Me.GroupBox14.ResumeLayout(False)
        Me.GroupBox15.ResumeLayout(False)
        Me.GroupBox50.ResumeLayout(False)
        Me.GroupBox60.ResumeLayout(False)
        Me.GroupBox61.ResumeLayout(False)
        Me.GroupBox62.ResumeLayout(False)
        Me.GroupBox63.ResumeLayout(False)
        Me.GroupBox64.ResumeLayout(False)
        Me.GroupBox1.ResumeLayout(False)
        Me.GroupBox10.ResumeLayout(False)
        Me.GroupBox13.ResumeLayout(False)
        Me.GroupBox16.ResumeLayout(False)
        Me.GroupBox65.ResumeLayout(False)
        Me.GroupBox66.ResumeLayout(False)
        Me.GroupBox68.ResumeLayout(False)
        Me.StatusStrip1.ResumeLayout(False)
        Me.StatusStrip1.PerformLayout()
        Me.GroupBox67.ResumeLayout(False)
        Me.GroupBox69.ResumeLayout(False)
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub
End Class
