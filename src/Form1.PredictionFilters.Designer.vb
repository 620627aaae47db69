Partial Class Form1
    Inherits System.Windows.Forms.Form

    '注意: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart2()
        Me.B9.Size = New System.Drawing.Size(38, 22)
        Me.B9.TabIndex = 285
        Me.B9.Text = "+1"
        Me.B9.UseVisualStyleBackColor = True
        '
        'B8
        '
        Me.B8.Location = New System.Drawing.Point(98, 66)
        Me.B8.Margin = New System.Windows.Forms.Padding(2)
        Me.B8.Name = "B8"
        Me.B8.Size = New System.Drawing.Size(38, 22)
        Me.B8.TabIndex = 284
        Me.B8.Text = "±0"
        Me.B8.UseVisualStyleBackColor = True
        '
        'B7
        '
        Me.B7.Location = New System.Drawing.Point(60, 66)
        Me.B7.Margin = New System.Windows.Forms.Padding(2)
        Me.B7.Name = "B7"
        Me.B7.Size = New System.Drawing.Size(38, 22)
        Me.B7.TabIndex = 283
        Me.B7.Text = "-1"
        Me.B7.UseVisualStyleBackColor = True
        '
        'Label53
        '
        Me.Label53.BackColor = System.Drawing.Color.Transparent
        Me.Label53.Location = New System.Drawing.Point(10, 66)
        Me.Label53.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label53.Name = "Label53"
        Me.Label53.Size = New System.Drawing.Size(50, 22)
        Me.Label53.TabIndex = 282
        Me.Label53.Text = " 21～30"
        Me.Label53.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'B6
        '
        Me.B6.Location = New System.Drawing.Point(136, 42)
        Me.B6.Margin = New System.Windows.Forms.Padding(2)
        Me.B6.Name = "B6"
        Me.B6.Size = New System.Drawing.Size(38, 22)
        Me.B6.TabIndex = 281
        Me.B6.Text = "+1"
        Me.B6.UseVisualStyleBackColor = True
        '
        'B5
        '
        Me.B5.Location = New System.Drawing.Point(98, 42)
        Me.B5.Margin = New System.Windows.Forms.Padding(2)
        Me.B5.Name = "B5"
        Me.B5.Size = New System.Drawing.Size(38, 22)
        Me.B5.TabIndex = 280
        Me.B5.Text = "±0"
        Me.B5.UseVisualStyleBackColor = True
        '
        'B4
        '
        Me.B4.Location = New System.Drawing.Point(60, 42)
        Me.B4.Margin = New System.Windows.Forms.Padding(2)
        Me.B4.Name = "B4"
        Me.B4.Size = New System.Drawing.Size(38, 22)
        Me.B4.TabIndex = 279
        Me.B4.Text = "-1"
        Me.B4.UseVisualStyleBackColor = True
        '
        'Label52
        '
        Me.Label52.BackColor = System.Drawing.Color.Transparent
        Me.Label52.Location = New System.Drawing.Point(10, 42)
        Me.Label52.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label52.Name = "Label52"
        Me.Label52.Size = New System.Drawing.Size(50, 22)
        Me.Label52.TabIndex = 278
        Me.Label52.Text = " 11～20"
        Me.Label52.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'B3
        '
        Me.B3.Location = New System.Drawing.Point(136, 18)
        Me.B3.Margin = New System.Windows.Forms.Padding(2)
        Me.B3.Name = "B3"
        Me.B3.Size = New System.Drawing.Size(38, 22)
        Me.B3.TabIndex = 277
        Me.B3.Text = "+1"
        Me.B3.UseVisualStyleBackColor = True
        '
        'B2
        '
        Me.B2.Location = New System.Drawing.Point(98, 18)
        Me.B2.Margin = New System.Windows.Forms.Padding(2)
        Me.B2.Name = "B2"
        Me.B2.Size = New System.Drawing.Size(38, 22)
        Me.B2.TabIndex = 276
        Me.B2.Text = "±0"
        Me.B2.UseVisualStyleBackColor = True
        '
        'B1
        '
        Me.B1.Location = New System.Drawing.Point(60, 18)
        Me.B1.Margin = New System.Windows.Forms.Padding(2)
        Me.B1.Name = "B1"
        Me.B1.Size = New System.Drawing.Size(38, 22)
        Me.B1.TabIndex = 275
        Me.B1.Text = "-1"
        Me.B1.UseVisualStyleBackColor = True
        '
        'Label51
        '
        Me.Label51.BackColor = System.Drawing.Color.Transparent
        Me.Label51.Location = New System.Drawing.Point(10, 20)
        Me.Label51.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label51.Name = "Label51"
        Me.Label51.Size = New System.Drawing.Size(50, 22)
        Me.Label51.TabIndex = 274
        Me.Label51.Text = " 01～10"
        Me.Label51.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Panel3
        '
        Me.Panel3.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel3.Location = New System.Drawing.Point(2, 14)
        Me.Panel3.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel3.Name = "Panel3"
        Me.Panel3.Size = New System.Drawing.Size(178, 162)
        Me.Panel3.TabIndex = 297
        '
        'GroupBox7
        '
        Me.GroupBox7.Controls.Add(Me.ComboBox9)
        Me.GroupBox7.Controls.Add(Me.Label60)
        Me.GroupBox7.Controls.Add(Me.ComboBox8)
        Me.GroupBox7.Controls.Add(Me.Label59)
        Me.GroupBox7.Controls.Add(Me.ComboBox7)
        Me.GroupBox7.Controls.Add(Me.Label58)
        Me.GroupBox7.Controls.Add(Me.ComboBox6)
        Me.GroupBox7.Controls.Add(Me.Label57)
        Me.GroupBox7.Controls.Add(Me.ComboBox5)
        Me.GroupBox7.Controls.Add(Me.Label56)
        Me.GroupBox7.Controls.Add(Me.ComboBox3)
        Me.GroupBox7.Controls.Add(Me.Label50)
        Me.GroupBox7.Controls.Add(Me.ComboBox4)
        Me.GroupBox7.Controls.Add(Me.Labe52)
        Me.GroupBox7.Controls.Add(Me.ComboBox2)
        Me.GroupBox7.Controls.Add(Me.Labe51)
        Me.GroupBox7.Controls.Add(Me.ComboBox1)
        Me.GroupBox7.Controls.Add(Me.Labe50)
        Me.GroupBox7.Controls.Add(Me.Panel2)
        Me.GroupBox7.Location = New System.Drawing.Point(6, 258)
        Me.GroupBox7.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox7.Name = "GroupBox7"
        Me.GroupBox7.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox7.Size = New System.Drawing.Size(234, 230)
        Me.GroupBox7.TabIndex = 270
        Me.GroupBox7.TabStop = False
        Me.GroupBox7.Text = "排除組合せ設定"
        '
        'ComboBox9
        '
        Me.ComboBox9.FormattingEnabled = True
        Me.ComboBox9.Items.AddRange(New Object() {"設定無し", "１以上削除", "２以上削除", "３削除"})
        Me.ComboBox9.Location = New System.Drawing.Point(114, 204)
        Me.ComboBox9.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox9.Name = "ComboBox9"
        Me.ComboBox9.Size = New System.Drawing.Size(110, 20)
        Me.ComboBox9.TabIndex = 17
        Me.ComboBox9.Text = "３削除"
        '
        'Label60
        '
        Me.Label60.AutoSize = True
        Me.Label60.Location = New System.Drawing.Point(10, 206)
        Me.Label60.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label60.Name = "Label60"
        Me.Label60.Size = New System.Drawing.Size(99, 12)
        Me.Label60.TabIndex = 16
        Me.Label60.Text = "41～43組合せ入数"
        '
        'ComboBox8
        '
        Me.ComboBox8.FormattingEnabled = True
        Me.ComboBox8.Items.AddRange(New Object() {"設定無し", "１以上削除", "２以上削除", "３以上削除", "４以上削除", "５以上削除", "６削除"})
        Me.ComboBox8.Location = New System.Drawing.Point(114, 182)
        Me.ComboBox8.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox8.Name = "ComboBox8"
        Me.ComboBox8.Size = New System.Drawing.Size(110, 20)
        Me.ComboBox8.TabIndex = 15
        Me.ComboBox8.Text = "３以上削除"
        '
        'Label59
        '
        Me.Label59.AutoSize = True
        Me.Label59.Location = New System.Drawing.Point(10, 184)
        Me.Label59.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label59.Name = "Label59"
        Me.Label59.Size = New System.Drawing.Size(99, 12)
        Me.Label59.TabIndex = 14
        Me.Label59.Text = "31～40組合せ入数"
        '
        'ComboBox7
        '
        Me.ComboBox7.FormattingEnabled = True
        Me.ComboBox7.Items.AddRange(New Object() {"設定無し", "１以上削除", "２以上削除", "３以上削除", "４以上削除", "５以上削除", "６削除"})
        Me.ComboBox7.Location = New System.Drawing.Point(114, 158)
        Me.ComboBox7.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox7.Name = "ComboBox7"
        Me.ComboBox7.Size = New System.Drawing.Size(110, 20)
        Me.ComboBox7.TabIndex = 13
        Me.ComboBox7.Text = "３以上削除"
        '
        'Label58
        '
        Me.Label58.AutoSize = True
        Me.Label58.Location = New System.Drawing.Point(10, 162)
        Me.Label58.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label58.Name = "Label58"
        Me.Label58.Size = New System.Drawing.Size(99, 12)
        Me.Label58.TabIndex = 12
        Me.Label58.Text = "21～30組合せ入数"
        '
        'ComboBox6
        '
        Me.ComboBox6.FormattingEnabled = True
        Me.ComboBox6.Items.AddRange(New Object() {"設定無し", "１以上削除", "２以上削除", "３以上削除", "４以上削除", "５以上削除", "６削除"})
        Me.ComboBox6.Location = New System.Drawing.Point(114, 134)
        Me.ComboBox6.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox6.Name = "ComboBox6"
        Me.ComboBox6.Size = New System.Drawing.Size(110, 20)
        Me.ComboBox6.TabIndex = 11
        Me.ComboBox6.Text = "３以上削除"
        '
        'Label57
        '
        Me.Label57.AutoSize = True
        Me.Label57.Location = New System.Drawing.Point(10, 138)
        Me.Label57.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label57.Name = "Label57"
        Me.Label57.Size = New System.Drawing.Size(99, 12)
        Me.Label57.TabIndex = 10
        Me.Label57.Text = "11～20組合せ入数"
        '
        'ComboBox5
        '
        Me.ComboBox5.FormattingEnabled = True
        Me.ComboBox5.Items.AddRange(New Object() {"設定無し", "１以上削除", "２以上削除", "３以上削除", "４以上削除", "５以上削除", "６削除"})
        Me.ComboBox5.Location = New System.Drawing.Point(114, 112)
        Me.ComboBox5.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox5.Name = "ComboBox5"
        Me.ComboBox5.Size = New System.Drawing.Size(110, 20)
        Me.ComboBox5.TabIndex = 9
        Me.ComboBox5.Text = "３以上削除"
        '
        'Label56
        '
        Me.Label56.AutoSize = True
        Me.Label56.Location = New System.Drawing.Point(10, 114)
        Me.Label56.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label56.Name = "Label56"
        Me.Label56.Size = New System.Drawing.Size(99, 12)
        Me.Label56.TabIndex = 8
        Me.Label56.Text = "01～10組合せ入数"
        '
        'ComboBox3
        '
        Me.ComboBox3.FormattingEnabled = True
        Me.ComboBox3.Items.AddRange(New Object() {"設定無し", "２以上削除", "３以上削除", "４以上削除", "５削除"})
        Me.ComboBox3.Location = New System.Drawing.Point(114, 66)
        Me.ComboBox3.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox3.Name = "ComboBox3"
        Me.ComboBox3.Size = New System.Drawing.Size(110, 20)
        Me.ComboBox3.TabIndex = 7
        Me.ComboBox3.Text = "４以上削除"
        '
        'Label50
        '
        Me.Label50.AutoSize = True
        Me.Label50.Location = New System.Drawing.Point(10, 70)
        Me.Label50.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label50.Name = "Label50"
        Me.Label50.Size = New System.Drawing.Size(77, 12)
        Me.Label50.TabIndex = 6
        Me.Label50.Text = "同桁数字削除"
        '
        'ComboBox4
        '
        Me.ComboBox4.FormattingEnabled = True
        Me.ComboBox4.Items.AddRange(New Object() {"設定無し", "３等以上削除", "２等以上削除", "１等削除"})
        Me.ComboBox4.Location = New System.Drawing.Point(114, 90)
        Me.ComboBox4.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox4.Name = "ComboBox4"
        Me.ComboBox4.RightToLeft = System.Windows.Forms.RightToLeft.No
        Me.ComboBox4.Size = New System.Drawing.Size(110, 20)
        Me.ComboBox4.TabIndex = 5
        Me.ComboBox4.Text = "設定無し"
        '
        'Labe52
        '
        Me.Labe52.AutoSize = True
        Me.Labe52.Location = New System.Drawing.Point(10, 92)
        Me.Labe52.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Labe52.Name = "Labe52"
        Me.Labe52.Size = New System.Drawing.Size(101, 12)
        Me.Labe52.TabIndex = 4
        Me.Labe52.Text = "過去当選数字削除"
        '
        'ComboBox2
        '
        Me.ComboBox2.FormattingEnabled = True
        Me.ComboBox2.Items.AddRange(New Object() {"設定無し", "２以上削除", "３以上削除", "４以上削除", "５削除"})
        Me.ComboBox2.Location = New System.Drawing.Point(114, 42)
        Me.ComboBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox2.Name = "ComboBox2"
        Me.ComboBox2.Size = New System.Drawing.Size(110, 20)
        Me.ComboBox2.TabIndex = 3
        Me.ComboBox2.Text = "３以上削除"
        '
        'Labe51
        '
        Me.Labe51.AutoSize = True
        Me.Labe51.Location = New System.Drawing.Point(10, 46)
        Me.Labe51.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Labe51.Name = "Labe51"
        Me.Labe51.Size = New System.Drawing.Size(97, 12)
        Me.Labe51.TabIndex = 2
        Me.Labe51.Text = "１桁同数数字削除"
        '
        'ComboBox1
        '
        Me.ComboBox1.FormattingEnabled = True
        Me.ComboBox1.Items.AddRange(New Object() {"設定無し", "２連続以上削除", "３連続以上削除", "４連続以上削除", "５連続以上削除", "６連続削除"})
        Me.ComboBox1.Location = New System.Drawing.Point(114, 20)
        Me.ComboBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox1.Name = "ComboBox1"
        Me.ComboBox1.Size = New System.Drawing.Size(110, 20)
        Me.ComboBox1.TabIndex = 1
        Me.ComboBox1.Text = "３連続以上削除"
        '
        'Labe50
        '
        Me.Labe50.AutoSize = True
        Me.Labe50.Location = New System.Drawing.Point(10, 22)
        Me.Labe50.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Labe50.Name = "Labe50"
        Me.Labe50.Size = New System.Drawing.Size(77, 12)
        Me.Labe50.TabIndex = 0
        Me.Labe50.Text = "連番数字削除"
        '
        'Panel2
        '
        Me.Panel2.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel2.Location = New System.Drawing.Point(2, 14)
        Me.Panel2.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel2.Name = "Panel2"
        Me.Panel2.Size = New System.Drawing.Size(230, 214)
        Me.Panel2.TabIndex = 18
        '
        'GroupBox8
        '
        Me.GroupBox8.Controls.Add(Me.Label84)
        Me.GroupBox8.Controls.Add(Me.Label83)
        Me.GroupBox8.Controls.Add(Me.Label81)
        Me.GroupBox8.Controls.Add(Me.ListBox1)
        Me.GroupBox8.Location = New System.Drawing.Point(624, 6)
        Me.GroupBox8.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox8.Name = "GroupBox8"
        Me.GroupBox8.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox8.Size = New System.Drawing.Size(152, 428)
        Me.GroupBox8.TabIndex = 266
        Me.GroupBox8.TabStop = False
        Me.GroupBox8.Text = "予想数字"
        '
        'Label84
        '
        Me.Label84.AutoSize = True
        Me.Label84.Location = New System.Drawing.Point(130, 410)
        Me.Label84.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label84.Name = "Label84"
        Me.Label84.Size = New System.Drawing.Size(17, 12)
        Me.Label84.TabIndex = 3
        Me.Label84.Text = "口"
        Me.Label84.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label83
        '
        Me.Label83.Location = New System.Drawing.Point(54, 410)
        Me.Label83.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label83.Name = "Label83"
        Me.Label83.Size = New System.Drawing.Size(76, 12)
        Me.Label83.TabIndex = 2
        Me.Label83.Text = "0"
        Me.Label83.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label81
        '
        Me.Label81.AutoSize = True
        Me.Label81.Location = New System.Drawing.Point(6, 410)
        Me.Label81.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label81.Name = "Label81"
        Me.Label81.Size = New System.Drawing.Size(41, 12)
        Me.Label81.TabIndex = 1
        Me.Label81.Text = "出力数"
        Me.Label81.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ListBox1
        '
        Me.ListBox1.FormattingEnabled = True
        Me.ListBox1.ItemHeight = 12
        Me.ListBox1.Location = New System.Drawing.Point(6, 18)
        Me.ListBox1.Margin = New System.Windows.Forms.Padding(2)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(140, 388)
        Me.ListBox1.TabIndex = 0
        '
        'GroupBox6
        '
        Me.GroupBox6.Controls.Add(Me.CB1)
        Me.GroupBox6.Controls.Add(Me.Label49)
        Me.GroupBox6.Controls.Add(Me.TrackBar48)
        Me.GroupBox6.Controls.Add(Me.CheckBox48)
        Me.GroupBox6.Controls.Add(Me.Label48)
        Me.GroupBox6.Controls.Add(Me.TrackBar47)
        Me.GroupBox6.Controls.Add(Me.CheckBox47)
        Me.GroupBox6.Controls.Add(Me.Label47)
        Me.GroupBox6.Controls.Add(Me.TrackBar46)
        Me.GroupBox6.Controls.Add(Me.CheckBox46)
        Me.GroupBox6.Controls.Add(Me.Label46)
        Me.GroupBox6.Controls.Add(Me.TrackBar45)
        Me.GroupBox6.Controls.Add(Me.CheckBox45)
        Me.GroupBox6.Controls.Add(Me.Label45)
        Me.GroupBox6.Controls.Add(Me.TrackBar44)
        Me.GroupBox6.Controls.Add(Me.CheckBox44)
        Me.GroupBox6.Controls.Add(Me.Label44)
        Me.GroupBox6.Controls.Add(Me.Labe56)
        Me.GroupBox6.Location = New System.Drawing.Point(246, 258)
        Me.GroupBox6.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox6.Name = "GroupBox6"
        Me.GroupBox6.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox6.Size = New System.Drawing.Size(186, 178)
        Me.GroupBox6.TabIndex = 264
        Me.GroupBox6.TabStop = False
        Me.GroupBox6.Text = "過去データ優先度設定"
        '
        'CB1
        '
        Me.CB1.FormattingEnabled = True
        Me.CB1.Items.AddRange(New Object() {"全て", "１０回以内", "２０回以内", "３０回以内", "４０回以内", "５０回以内", "１００回以内", "１５０回以内", "２００回以内"})
        Me.CB1.Location = New System.Drawing.Point(94, 136)
        Me.CB1.Margin = New System.Windows.Forms.Padding(2)
        Me.CB1.Name = "CB1"
        Me.CB1.Size = New System.Drawing.Size(82, 20)
        Me.CB1.TabIndex = 6
        Me.CB1.Text = "全て"
        '
        'Label49
        '
        Me.Label49.BackColor = System.Drawing.Color.White
        Me.Label49.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label49.Location = New System.Drawing.Point(7, 134)
        Me.Label49.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label49.Name = "Label49"
        Me.Label49.Size = New System.Drawing.Size(170, 24)
        Me.Label49.TabIndex = 150
        Me.Label49.Text = "　使用データ"
        Me.Label49.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TrackBar48
        '
        Me.TrackBar48.AutoSize = False
        Me.TrackBar48.BackColor = System.Drawing.Color.White
        Me.TrackBar48.Location = New System.Drawing.Point(94, 114)
        Me.TrackBar48.Margin = New System.Windows.Forms.Padding(2)
        Me.TrackBar48.Maximum = 5
        Me.TrackBar48.Minimum = -5
        Me.TrackBar48.Name = "TrackBar48"
        Me.TrackBar48.Size = New System.Drawing.Size(60, 22)
        Me.TrackBar48.TabIndex = 147
        '
        'CheckBox48
        '
        Me.CheckBox48.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox48.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CheckBox48.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox48.Checked = True
        Me.CheckBox48.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox48.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox48.ForeColor = System.Drawing.Color.Red
        Me.CheckBox48.Location = New System.Drawing.Point(8, 112)
        Me.CheckBox48.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox48.Name = "CheckBox48"
        Me.CheckBox48.Size = New System.Drawing.Size(80, 22)
        Me.CheckBox48.TabIndex = 148
        Me.CheckBox48.Text = "集中度"
        Me.CheckBox48.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox48.UseVisualStyleBackColor = True
        '
        'Label48
        '
        Me.Label48.BackColor = System.Drawing.Color.White
        Me.Label48.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label48.Location = New System.Drawing.Point(7, 111)
        Me.Label48.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label48.Name = "Label48"
        Me.Label48.Size = New System.Drawing.Size(170, 24)
        Me.Label48.TabIndex = 149
        Me.Label48.Text = "±0"
        Me.Label48.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar47
        '
        Me.TrackBar47.AutoSize = False
        Me.TrackBar47.BackColor = System.Drawing.Color.White
        Me.TrackBar47.Location = New System.Drawing.Point(94, 90)
        Me.TrackBar47.Margin = New System.Windows.Forms.Padding(2)
        Me.TrackBar47.Maximum = 5
        Me.TrackBar47.Minimum = -5
        Me.TrackBar47.Name = "TrackBar47"
        Me.TrackBar47.Size = New System.Drawing.Size(60, 22)
        Me.TrackBar47.TabIndex = 144
        '
        'CheckBox47
        '
        Me.CheckBox47.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox47.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CheckBox47.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox47.Checked = True
        Me.CheckBox47.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox47.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox47.ForeColor = System.Drawing.Color.Red
        Me.CheckBox47.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CheckBox47.Location = New System.Drawing.Point(8, 89)
        Me.CheckBox47.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox47.Name = "CheckBox47"
        Me.CheckBox47.Size = New System.Drawing.Size(80, 22)
        Me.CheckBox47.TabIndex = 145
        Me.CheckBox47.Text = "連続率"
        Me.CheckBox47.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox47.UseVisualStyleBackColor = True
        '
        'Label47
        '
        Me.Label47.BackColor = System.Drawing.Color.White
        Me.Label47.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label47.Location = New System.Drawing.Point(7, 88)
        Me.Label47.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label47.Name = "Label47"
        Me.Label47.Size = New System.Drawing.Size(170, 24)
        Me.Label47.TabIndex = 146
        Me.Label47.Text = "±0"
        Me.Label47.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar46
        '
        Me.TrackBar46.AutoSize = False
        Me.TrackBar46.BackColor = System.Drawing.Color.White
        Me.TrackBar46.Location = New System.Drawing.Point(94, 66)
        Me.TrackBar46.Margin = New System.Windows.Forms.Padding(2)
        Me.TrackBar46.Maximum = 5
        Me.TrackBar46.Minimum = -5
        Me.TrackBar46.Name = "TrackBar46"
        Me.TrackBar46.Size = New System.Drawing.Size(60, 22)
        Me.TrackBar46.TabIndex = 141
        '
        'CheckBox46
        '
        Me.CheckBox46.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox46.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CheckBox46.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox46.Checked = True
        Me.CheckBox46.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox46.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox46.ForeColor = System.Drawing.Color.Red
        Me.CheckBox46.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CheckBox46.Location = New System.Drawing.Point(8, 66)
        Me.CheckBox46.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox46.Name = "CheckBox46"
        Me.CheckBox46.Size = New System.Drawing.Size(80, 22)
        Me.CheckBox46.TabIndex = 142
        Me.CheckBox46.Text = "周期"
        Me.CheckBox46.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox46.UseVisualStyleBackColor = True
        '
        'Label46
        '
        Me.Label46.BackColor = System.Drawing.Color.White
        Me.Label46.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label46.Location = New System.Drawing.Point(7, 65)
        Me.Label46.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label46.Name = "Label46"
        Me.Label46.Size = New System.Drawing.Size(170, 24)
        Me.Label46.TabIndex = 143
        Me.Label46.Text = "±0"
        Me.Label46.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar45
        '
        Me.TrackBar45.AutoSize = False
        Me.TrackBar45.BackColor = System.Drawing.Color.White
        Me.TrackBar45.Location = New System.Drawing.Point(94, 44)
        Me.TrackBar45.Margin = New System.Windows.Forms.Padding(2)
        Me.TrackBar45.Maximum = 5
        Me.TrackBar45.Minimum = -5
        Me.TrackBar45.Name = "TrackBar45"
        Me.TrackBar45.Size = New System.Drawing.Size(60, 22)
        Me.TrackBar45.TabIndex = 138
        '
        'CheckBox45
        '
        Me.CheckBox45.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox45.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CheckBox45.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox45.Checked = True
        Me.CheckBox45.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox45.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox45.ForeColor = System.Drawing.Color.Red
        Me.CheckBox45.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CheckBox45.Location = New System.Drawing.Point(8, 43)
        Me.CheckBox45.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox45.Name = "CheckBox45"
        Me.CheckBox45.Size = New System.Drawing.Size(80, 22)
        Me.CheckBox45.TabIndex = 139
        Me.CheckBox45.Text = "次出率"
        Me.CheckBox45.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox45.UseVisualStyleBackColor = True
        '
        'Label45
        '
        Me.Label45.BackColor = System.Drawing.Color.White
        Me.Label45.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label45.Location = New System.Drawing.Point(7, 42)
        Me.Label45.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label45.Name = "Label45"
        Me.Label45.Size = New System.Drawing.Size(170, 24)
        Me.Label45.TabIndex = 140
        Me.Label45.Text = "±0"
        Me.Label45.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar44
        '
        Me.TrackBar44.AutoSize = False
        Me.TrackBar44.BackColor = System.Drawing.Color.White
        Me.TrackBar44.Location = New System.Drawing.Point(94, 22)
        Me.TrackBar44.Margin = New System.Windows.Forms.Padding(2)
        Me.TrackBar44.Maximum = 5
        Me.TrackBar44.Minimum = -5
        Me.TrackBar44.Name = "TrackBar44"
        Me.TrackBar44.Size = New System.Drawing.Size(60, 22)
        Me.TrackBar44.TabIndex = 135
        '
        'CheckBox44
        '
        Me.CheckBox44.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox44.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CheckBox44.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox44.Checked = True
        Me.CheckBox44.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox44.Font = New System.Drawing.Font("ＭＳ 明朝", 9.0!, System.Drawing.FontStyle.Bold, System.Drawing.GraphicsUnit.Point, CType(128, Byte))
        Me.CheckBox44.ForeColor = System.Drawing.Color.Red
        Me.CheckBox44.ImageAlign = System.Drawing.ContentAlignment.MiddleLeft
        Me.CheckBox44.Location = New System.Drawing.Point(8, 21)
        Me.CheckBox44.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox44.Name = "CheckBox44"
        Me.CheckBox44.Size = New System.Drawing.Size(80, 22)
        Me.CheckBox44.TabIndex = 136
        Me.CheckBox44.Text = "連帯率"
        Me.CheckBox44.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox44.UseVisualStyleBackColor = True
        '
        'Label44
        '
        Me.Label44.BackColor = System.Drawing.Color.White
        Me.Label44.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label44.Location = New System.Drawing.Point(7, 19)
        Me.Label44.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label44.Name = "Label44"
        Me.Label44.Size = New System.Drawing.Size(170, 24)
        Me.Label44.TabIndex = 137
        Me.Label44.Text = "±0"
        Me.Label44.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Labe56
        '
        Me.Labe56.BackColor = System.Drawing.Color.White
        Me.Labe56.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Labe56.Location = New System.Drawing.Point(6, 18)
        Me.Labe56.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Labe56.Name = "Labe56"
        Me.Labe56.Size = New System.Drawing.Size(172, 141)
        Me.Labe56.TabIndex = 151
        Me.Labe56.Text = "　使用データ"
        Me.Labe56.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'GroupBox5
        '
        Me.GroupBox5.Controls.Add(Me.TrackBar43)
        Me.GroupBox5.Controls.Add(Me.CheckBox43)
        Me.GroupBox5.Controls.Add(Me.Label43)
        Me.GroupBox5.Controls.Add(Me.TrackBar42)
        Me.GroupBox5.Controls.Add(Me.CheckBox42)
        Me.GroupBox5.Controls.Add(Me.Label42)
        Me.GroupBox5.Controls.Add(Me.TrackBar41)
        Me.GroupBox5.Controls.Add(Me.CheckBox41)
        Me.GroupBox5.Controls.Add(Me.Label41)
        Me.GroupBox5.Controls.Add(Me.TrackBar40)
        Me.GroupBox5.Controls.Add(Me.CheckBox40)
        Me.GroupBox5.Controls.Add(Me.Label40)
        Me.GroupBox5.Controls.Add(Me.TrackBar39)
        Me.GroupBox5.Controls.Add(Me.CheckBox39)
        Me.GroupBox5.Controls.Add(Me.Label39)
        Me.GroupBox5.Controls.Add(Me.TrackBar38)
        Me.GroupBox5.Controls.Add(Me.CheckBox38)
        Me.GroupBox5.Controls.Add(Me.Label38)
        Me.GroupBox5.Controls.Add(Me.TrackBar37)
        Me.GroupBox5.Controls.Add(Me.CheckBox37)
        Me.GroupBox5.Controls.Add(Me.Label37)
        Me.GroupBox5.Controls.Add(Me.TrackBar36)
        Me.GroupBox5.Controls.Add(Me.CheckBox36)
        Me.GroupBox5.Controls.Add(Me.Label36)
        Me.GroupBox5.Controls.Add(Me.TrackBar35)
        Me.GroupBox5.Controls.Add(Me.CheckBox35)
        Me.GroupBox5.Controls.Add(Me.Label35)
        Me.GroupBox5.Controls.Add(Me.TrackBar34)
        Me.GroupBox5.Controls.Add(Me.CheckBox34)
        Me.GroupBox5.Controls.Add(Me.Label34)
        Me.GroupBox5.Controls.Add(Me.TrackBar33)
        Me.GroupBox5.Controls.Add(Me.CheckBox33)
        Me.GroupBox5.Controls.Add(Me.Label33)
        Me.GroupBox5.Controls.Add(Me.TrackBar32)
        Me.GroupBox5.Controls.Add(Me.CheckBox32)
        Me.GroupBox5.Controls.Add(Me.Label32)
        Me.GroupBox5.Controls.Add(Me.TrackBar31)
        Me.GroupBox5.Controls.Add(Me.CheckBox31)
        Me.GroupBox5.Controls.Add(Me.Label31)
        Me.GroupBox5.Controls.Add(Me.TrackBar30)
        Me.GroupBox5.Controls.Add(Me.CheckBox30)
        Me.GroupBox5.Controls.Add(Me.Label30)
        Me.GroupBox5.Controls.Add(Me.TrackBar29)
        Me.GroupBox5.Controls.Add(Me.CheckBox29)
        Me.GroupBox5.Controls.Add(Me.Label29)
        Me.GroupBox5.Controls.Add(Me.TrackBar28)
        Me.GroupBox5.Controls.Add(Me.CheckBox28)
        Me.GroupBox5.Controls.Add(Me.Label28)
        Me.GroupBox5.Controls.Add(Me.TrackBar27)
        Me.GroupBox5.Controls.Add(Me.CheckBox27)
        Me.GroupBox5.Controls.Add(Me.Label27)
        Me.GroupBox5.Controls.Add(Me.TrackBar26)
        Me.GroupBox5.Controls.Add(Me.CheckBox26)
        Me.GroupBox5.Controls.Add(Me.Label26)
        Me.GroupBox5.Controls.Add(Me.TrackBar25)
        Me.GroupBox5.Controls.Add(Me.CheckBox25)
        Me.GroupBox5.Controls.Add(Me.Label25)
        Me.GroupBox5.Controls.Add(Me.TrackBar24)
        Me.GroupBox5.Controls.Add(Me.CheckBox24)
        Me.GroupBox5.Controls.Add(Me.Label24)
        Me.GroupBox5.Controls.Add(Me.TrackBar23)
        Me.GroupBox5.Controls.Add(Me.CheckBox23)
        Me.GroupBox5.Controls.Add(Me.Label23)
        Me.GroupBox5.Controls.Add(Me.TrackBar22)
        Me.GroupBox5.Controls.Add(Me.CheckBox22)
        Me.GroupBox5.Controls.Add(Me.Label22)
        Me.GroupBox5.Controls.Add(Me.TrackBar21)
        Me.GroupBox5.Controls.Add(Me.CheckBox21)
        Me.GroupBox5.Controls.Add(Me.Label21)
        Me.GroupBox5.Controls.Add(Me.TrackBar20)
        Me.GroupBox5.Controls.Add(Me.CheckBox20)
        Me.GroupBox5.Controls.Add(Me.Label20)
        Me.GroupBox5.Controls.Add(Me.TrackBar19)
        Me.GroupBox5.Controls.Add(Me.CheckBox19)
        Me.GroupBox5.Controls.Add(Me.Label19)
        Me.GroupBox5.Controls.Add(Me.TrackBar18)
        Me.GroupBox5.Controls.Add(Me.CheckBox18)
        Me.GroupBox5.Controls.Add(Me.Label18)
        Me.GroupBox5.Controls.Add(Me.TrackBar17)
        Me.GroupBox5.Controls.Add(Me.CheckBox17)
        Me.GroupBox5.Controls.Add(Me.Label17)
        Me.GroupBox5.Controls.Add(Me.TrackBar16)
        Me.GroupBox5.Controls.Add(Me.CheckBox16)
        Me.GroupBox5.Controls.Add(Me.Label16)
        Me.GroupBox5.Controls.Add(Me.TrackBar15)
        Me.GroupBox5.Controls.Add(Me.CheckBox15)
        Me.GroupBox5.Controls.Add(Me.Label15)
        Me.GroupBox5.Controls.Add(Me.TrackBar14)
        Me.GroupBox5.Controls.Add(Me.CheckBox14)
        Me.GroupBox5.Controls.Add(Me.Label14)
        Me.GroupBox5.Controls.Add(Me.TrackBar13)
        Me.GroupBox5.Controls.Add(Me.CheckBox13)
        Me.GroupBox5.Controls.Add(Me.Label13)
        Me.GroupBox5.Controls.Add(Me.TrackBar12)
        Me.GroupBox5.Controls.Add(Me.CheckBox12)
        Me.GroupBox5.Controls.Add(Me.Label12)
        Me.GroupBox5.Controls.Add(Me.TrackBar11)
        Me.GroupBox5.Controls.Add(Me.CheckBox11)
        Me.GroupBox5.Controls.Add(Me.Label11)
        Me.GroupBox5.Controls.Add(Me.TrackBar10)
        Me.GroupBox5.Controls.Add(Me.CheckBox10)
        Me.GroupBox5.Controls.Add(Me.Label10)
        Me.GroupBox5.Controls.Add(Me.TrackBar9)
        Me.GroupBox5.Controls.Add(Me.CheckBox9)
        Me.GroupBox5.Controls.Add(Me.Label9)
        Me.GroupBox5.Controls.Add(Me.TrackBar8)
        Me.GroupBox5.Controls.Add(Me.CheckBox8)
        Me.GroupBox5.Controls.Add(Me.Label8)
        Me.GroupBox5.Controls.Add(Me.TrackBar7)
        Me.GroupBox5.Controls.Add(Me.CheckBox7)
        Me.GroupBox5.Controls.Add(Me.Label7)
        Me.GroupBox5.Controls.Add(Me.TrackBar6)
        Me.GroupBox5.Controls.Add(Me.CheckBox6)
        Me.GroupBox5.Controls.Add(Me.Label6)
        Me.GroupBox5.Controls.Add(Me.TrackBar5)
        Me.GroupBox5.Controls.Add(Me.CheckBox5)
        Me.GroupBox5.Controls.Add(Me.Label5)
        Me.GroupBox5.Controls.Add(Me.TrackBar4)
        Me.GroupBox5.Controls.Add(Me.CheckBox4)
        Me.GroupBox5.Controls.Add(Me.Label4)
        Me.GroupBox5.Controls.Add(Me.TrackBar3)
        Me.GroupBox5.Controls.Add(Me.CheckBox3)
        Me.GroupBox5.Controls.Add(Me.Label3)
        Me.GroupBox5.Controls.Add(Me.TrackBar2)
        Me.GroupBox5.Controls.Add(Me.CheckBox2)
        Me.GroupBox5.Controls.Add(Me.Label2)
        Me.GroupBox5.Controls.Add(Me.TrackBar1)
        Me.GroupBox5.Controls.Add(Me.CheckBox1)
        Me.GroupBox5.Controls.Add(Me.Label1)
        Me.GroupBox5.Controls.Add(Me.Labe1)
        Me.GroupBox5.Controls.Add(Me.Labe2)
        Me.GroupBox5.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox5.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox5.Name = "GroupBox5"
        Me.GroupBox5.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox5.Size = New System.Drawing.Size(612, 246)
        Me.GroupBox5.TabIndex = 10
        Me.GroupBox5.TabStop = False
        Me.GroupBox5.Text = "本数字優先度設定"
        '
        'TrackBar43
        '
        Me.TrackBar43.AutoSize = False
        Me.TrackBar43.BackColor = System.Drawing.Color.White
        Me.TrackBar43.Location = New System.Drawing.Point(526, 62)
        Me.TrackBar43.Margin = New System.Windows.Forms.Padding(2)
        Me.TrackBar43.Maximum = 5
        Me.TrackBar43.Minimum = -5
        Me.TrackBar43.Name = "TrackBar43"
        Me.TrackBar43.Size = New System.Drawing.Size(60, 20)
        Me.TrackBar43.TabIndex = 258
        '
        'CheckBox43
        '
        Me.CheckBox43.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox43.BackgroundImage = My.Resources.Resources.r043
        Me.CheckBox43.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CheckBox43.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox43.Checked = True
        Me.CheckBox43.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox43.Location = New System.Drawing.Point(486, 61)
        Me.CheckBox43.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox43.Name = "CheckBox43"
        Me.CheckBox43.Size = New System.Drawing.Size(40, 21)
        Me.CheckBox43.TabIndex = 259
        Me.CheckBox43.Text = " "
        Me.CheckBox43.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox43.UseVisualStyleBackColor = True
        '
        'Label43
        '
        Me.Label43.BackColor = System.Drawing.Color.White
        Me.Label43.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label43.Location = New System.Drawing.Point(485, 60)
        Me.Label43.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label43.Name = "Label43"
        Me.Label43.Size = New System.Drawing.Size(120, 23)
        Me.Label43.TabIndex = 260
        Me.Label43.Text = "±0"
        Me.Label43.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar42
        '
        Me.TrackBar42.AutoSize = False
        Me.TrackBar42.BackColor = System.Drawing.Color.White
        Me.TrackBar42.Location = New System.Drawing.Point(526, 40)
        Me.TrackBar42.Margin = New System.Windows.Forms.Padding(2)
        Me.TrackBar42.Maximum = 5
        Me.TrackBar42.Minimum = -5
        Me.TrackBar42.Name = "TrackBar42"
        Me.TrackBar42.Size = New System.Drawing.Size(60, 20)
        Me.TrackBar42.TabIndex = 255
        '
        'CheckBox42
        '
        Me.CheckBox42.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox42.BackgroundImage = My.Resources.Resources.r042
        Me.CheckBox42.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CheckBox42.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox42.Checked = True
        Me.CheckBox42.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox42.Location = New System.Drawing.Point(486, 39)
        Me.CheckBox42.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox42.Name = "CheckBox42"
        Me.CheckBox42.Size = New System.Drawing.Size(40, 21)
        Me.CheckBox42.TabIndex = 256
        Me.CheckBox42.Text = " "
        Me.CheckBox42.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox42.UseVisualStyleBackColor = True
        '
        'Label42
        '
        Me.Label42.BackColor = System.Drawing.Color.White
        Me.Label42.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label42.Location = New System.Drawing.Point(485, 38)
        Me.Label42.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label42.Name = "Label42"
        Me.Label42.Size = New System.Drawing.Size(120, 23)
        Me.Label42.TabIndex = 257
        Me.Label42.Text = "±0"
        Me.Label42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar41
        '
        Me.TrackBar41.AutoSize = False
        Me.TrackBar41.BackColor = System.Drawing.Color.White
        Me.TrackBar41.Location = New System.Drawing.Point(526, 18)
        Me.TrackBar41.Margin = New System.Windows.Forms.Padding(2)
        Me.TrackBar41.Maximum = 5
        Me.TrackBar41.Minimum = -5
        Me.TrackBar41.Name = "TrackBar41"
        Me.TrackBar41.Size = New System.Drawing.Size(60, 20)
        Me.TrackBar41.TabIndex = 252
        '
        'CheckBox41
        '
        Me.CheckBox41.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox41.BackgroundImage = My.Resources.Resources.r041
        Me.CheckBox41.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CheckBox41.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox41.Checked = True
        Me.CheckBox41.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox41.Location = New System.Drawing.Point(486, 18)
        Me.CheckBox41.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox41.Name = "CheckBox41"
        Me.CheckBox41.Size = New System.Drawing.Size(40, 21)
        Me.CheckBox41.TabIndex = 253
        Me.CheckBox41.Text = " "
        Me.CheckBox41.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox41.UseVisualStyleBackColor = True
        '
        'Label41
        '
        Me.Label41.BackColor = System.Drawing.Color.White
        Me.Label41.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label41.Location = New System.Drawing.Point(485, 17)
        Me.Label41.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label41.Name = "Label41"
        Me.Label41.Size = New System.Drawing.Size(120, 22)
        Me.Label41.TabIndex = 254
        Me.Label41.Text = "±0"
        Me.Label41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar40
        '
        Me.TrackBar40.AutoSize = False
        Me.TrackBar40.BackColor = System.Drawing.Color.White
        Me.TrackBar40.Location = New System.Drawing.Point(406, 216)
        Me.TrackBar40.Margin = New System.Windows.Forms.Padding(2)
        Me.TrackBar40.Maximum = 5
        Me.TrackBar40.Minimum = -5
        Me.TrackBar40.Name = "TrackBar40"
        Me.TrackBar40.Size = New System.Drawing.Size(60, 20)
        Me.TrackBar40.TabIndex = 249
        '
        'CheckBox40
        '
        Me.CheckBox40.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox40.BackgroundImage = My.Resources.Resources.r040
        Me.CheckBox40.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CheckBox40.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox40.Checked = True
        Me.CheckBox40.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox40.Location = New System.Drawing.Point(366, 216)
        Me.CheckBox40.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox40.Name = "CheckBox40"
        Me.CheckBox40.Size = New System.Drawing.Size(40, 21)
        Me.CheckBox40.TabIndex = 250
        Me.CheckBox40.Text = " "
        Me.CheckBox40.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox40.UseVisualStyleBackColor = True
        '
        'Label40
        '
        Me.Label40.BackColor = System.Drawing.Color.White
        Me.Label40.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label40.Location = New System.Drawing.Point(365, 215)
        Me.Label40.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label40.Name = "Label40"
        Me.Label40.Size = New System.Drawing.Size(120, 23)
        Me.Label40.TabIndex = 251
        Me.Label40.Text = "±0"
        Me.Label40.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar39
        '
        Me.TrackBar39.AutoSize = False
        Me.TrackBar39.BackColor = System.Drawing.Color.White
        Me.TrackBar39.Location = New System.Drawing.Point(406, 194)
        Me.TrackBar39.Margin = New System.Windows.Forms.Padding(2)
        Me.TrackBar39.Maximum = 5
        Me.TrackBar39.Minimum = -5
        Me.TrackBar39.Name = "TrackBar39"
        Me.TrackBar39.Size = New System.Drawing.Size(60, 20)
        Me.TrackBar39.TabIndex = 246
    End Sub

End Class
