Partial Class Form1
    Inherits System.Windows.Forms.Form

    'メモ: 以下のプロシージャは Windows フォーム デザイナーで必要です。
    'Windows フォーム デザイナーを使用して変更できます。  
    'コード エディターを使って変更しないでください。
    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart5()
        '
        'GroupBox10
        '
        Me.GroupBox10.Controls.Add(Me.Button5)
        Me.GroupBox10.Location = New System.Drawing.Point(252, 2)
        Me.GroupBox10.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox10.Name = "GroupBox10"
        Me.GroupBox10.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox10.Size = New System.Drawing.Size(524, 216)
        Me.GroupBox10.TabIndex = 1
        Me.GroupBox10.TabStop = False
        Me.GroupBox10.Text = "本数字連続率"
        '
        'Label98
        '
        Me.Label98.AutoSize = True
        Me.Label98.Location = New System.Drawing.Point(259, 194)
        Me.Label98.Name = "Label98"
        Me.Label98.Size = New System.Drawing.Size(95, 12)
        Me.Label98.TabIndex = 9
        Me.Label98.Text = "全体連続率：100%"
        '
        'Label86
        '
        Me.Label86.AutoSize = True
        Me.Label86.Location = New System.Drawing.Point(6, 194)
        Me.Label86.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label86.Name = "Label86"
        Me.Label86.Size = New System.Drawing.Size(248, 12)
        Me.Label86.TabIndex = 8
        Me.Label86.Text = "※連続回数には、上位の回数は含まれていません。"
        '
        'BT4
        '
        Me.BT4.Location = New System.Drawing.Point(468, 58)
        Me.BT4.Margin = New System.Windows.Forms.Padding(2)
        Me.BT4.Name = "BT4"
        Me.BT4.Size = New System.Drawing.Size(50, 22)
        Me.BT4.TabIndex = 7
        Me.BT4.Text = "更新"
        Me.BT4.UseVisualStyleBackColor = True
        '
        'Label64
        '
        Me.Label64.AutoSize = True
        Me.Label64.Location = New System.Drawing.Point(466, 18)
        Me.Label64.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label64.Name = "Label64"
        Me.Label64.Size = New System.Drawing.Size(57, 12)
        Me.Label64.TabIndex = 6
        Me.Label64.Text = "データ範囲"
        Me.Label64.TextAlign = System.Drawing.ContentAlignment.TopCenter
        '
        'COB4
        '
        Me.COB4.FormattingEnabled = True
        Me.COB4.Items.AddRange(New Object() {"全て", "05回", "10回", "20回", "30回", "40回", "50回", "100回", "150回", "200回", "300回"})
        Me.COB4.Location = New System.Drawing.Point(468, 34)
        Me.COB4.Margin = New System.Windows.Forms.Padding(2)
        Me.COB4.Name = "COB4"
        Me.COB4.Size = New System.Drawing.Size(50, 20)
        Me.COB4.TabIndex = 5
        Me.COB4.Text = "全て"
        '
        'DGV21
        '
        Me.DGV21.AllowUserToAddRows = False
        Me.DGV21.AllowUserToDeleteRows = False
        Me.DGV21.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGV21.ColumnHeadersHeight = 18
        Me.DGV21.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV21.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.DataGridViewTextBoxColumn13, Me.DataGridViewTextBoxColumn14, Me.DataGridViewTextBoxColumn15, Me.DataGridViewTextBoxColumn16, Me.DataGridViewTextBoxColumn17, Me.DataGridViewTextBoxColumn18})
        Me.DGV21.Location = New System.Drawing.Point(6, 18)
        Me.DGV21.Margin = New System.Windows.Forms.Padding(2)
        Me.DGV21.Name = "DGV21"
        Me.DGV21.RowHeadersWidth = 80
        Me.DGV21.RowTemplate.Height = 21
        Me.DGV21.Size = New System.Drawing.Size(456, 170)
        Me.DGV21.TabIndex = 4
        '
        'DataGridViewTextBoxColumn13
        '
        Me.DataGridViewTextBoxColumn13.HeaderText = "01"
        Me.DataGridViewTextBoxColumn13.Name = "DataGridViewTextBoxColumn13"
        '
        'DataGridViewTextBoxColumn14
        '
        Me.DataGridViewTextBoxColumn14.HeaderText = "02"
        Me.DataGridViewTextBoxColumn14.Name = "DataGridViewTextBoxColumn14"
        '
        'DataGridViewTextBoxColumn15
        '
        Me.DataGridViewTextBoxColumn15.HeaderText = "03"
        Me.DataGridViewTextBoxColumn15.Name = "DataGridViewTextBoxColumn15"
        '
        'DataGridViewTextBoxColumn16
        '
        Me.DataGridViewTextBoxColumn16.HeaderText = "04"
        Me.DataGridViewTextBoxColumn16.Name = "DataGridViewTextBoxColumn16"
        '
        'DataGridViewTextBoxColumn17
        '
        Me.DataGridViewTextBoxColumn17.HeaderText = "05"
        Me.DataGridViewTextBoxColumn17.Name = "DataGridViewTextBoxColumn17"
        '
        'DataGridViewTextBoxColumn18
        '
        Me.DataGridViewTextBoxColumn18.HeaderText = "06"
        Me.DataGridViewTextBoxColumn18.Name = "DataGridViewTextBoxColumn18"
        '
        'Button5
        '
        Me.Button5.Location = New System.Drawing.Point(468, 164)
        Me.Button5.Margin = New System.Windows.Forms.Padding(2)
        Me.Button5.Name = "Button5"
        Me.Button5.Size = New System.Drawing.Size(50, 22)
        Me.Button5.TabIndex = 3
        Me.Button5.Text = "全表示"
        Me.Button5.UseVisualStyleBackColor = True
        '
        'GroupBox9
        '
        Me.GroupBox9.Controls.Add(Me.DGV22)
        Me.GroupBox9.Location = New System.Drawing.Point(252, 222)
        Me.GroupBox9.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox9.Name = "GroupBox9"
        Me.GroupBox9.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox9.Size = New System.Drawing.Size(524, 120)
        Me.GroupBox9.TabIndex = 0
        Me.GroupBox9.TabStop = False
        Me.GroupBox9.Text = "本数字集中度"
        '
        'DGV22
        '
        Me.DGV22.AllowUserToAddRows = False
        Me.DGV22.AllowUserToDeleteRows = False
        Me.DGV22.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.AllCells
        Me.DGV22.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        Me.DGV22.Location = New System.Drawing.Point(6, 18)
        Me.DGV22.Margin = New System.Windows.Forms.Padding(2)
        Me.DGV22.Name = "DGV22"
        Me.DGV22.RowHeadersWidth = 80
        Me.DGV22.RowTemplate.Height = 21
        Me.DGV22.Size = New System.Drawing.Size(510, 95)
        Me.DGV22.TabIndex = 4
        '
        'TabPage3
        '
        Me.TabPage3.BackColor = System.Drawing.Color.Transparent
        Me.TabPage3.Controls.Add(Me.GroupBox20)
        Me.TabPage3.Controls.Add(Me.GroupBox19)
        Me.TabPage3.Controls.Add(Me.GroupBox18)
        Me.TabPage3.Controls.Add(Me.GroupBox21)
        Me.TabPage3.Location = New System.Drawing.Point(4, 21)
        Me.TabPage3.Margin = New System.Windows.Forms.Padding(2)
        Me.TabPage3.Name = "TabPage3"
        Me.TabPage3.Padding = New System.Windows.Forms.Padding(2)
        Me.TabPage3.Size = New System.Drawing.Size(784, 495)
        Me.TabPage3.TabIndex = 4
        Me.TabPage3.Text = "結果チェック"
        Me.TabPage3.UseVisualStyleBackColor = True
        '
        'GroupBox20
        '
        Me.GroupBox20.Controls.Add(Me.DGV51)
        Me.GroupBox20.Location = New System.Drawing.Point(162, 6)
        Me.GroupBox20.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox20.Name = "GroupBox20"
        Me.GroupBox20.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox20.Size = New System.Drawing.Size(614, 174)
        Me.GroupBox20.TabIndex = 275
        Me.GroupBox20.TabStop = False
        Me.GroupBox20.Text = "選択数字数"
        '
        'DGV51
        '
        Me.DGV51.AllowUserToAddRows = False
        Me.DGV51.AllowUserToDeleteRows = False
        Me.DGV51.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.Fill
        Me.DGV51.ColumnHeadersHeight = 18
        Me.DGV51.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.DisableResizing
        Me.DGV51.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Me.Column14, Me.DataGridViewTextBoxColumn29, Me.DataGridViewTextBoxColumn30, Me.DataGridViewTextBoxColumn31, Me.DataGridViewTextBoxColumn32, Me.DataGridViewTextBoxColumn33, Me.DataGridViewTextBoxColumn34, Me.Column15, Me.Column16, Me.Column17})
        Me.DGV51.Location = New System.Drawing.Point(6, 16)
        Me.DGV51.Margin = New System.Windows.Forms.Padding(2)
        Me.DGV51.Name = "DGV51"
        Me.DGV51.RowHeadersWidth = 80
        Me.DGV51.RowTemplate.Height = 21
        Me.DGV51.Size = New System.Drawing.Size(602, 146)
        Me.DGV51.TabIndex = 5
        '
        'Column14
        '
        Me.Column14.HeaderText = "00"
        Me.Column14.Name = "Column14"
        '
        'DataGridViewTextBoxColumn29
        '
        Me.DataGridViewTextBoxColumn29.HeaderText = "01"
        Me.DataGridViewTextBoxColumn29.Name = "DataGridViewTextBoxColumn29"
        '
        'DataGridViewTextBoxColumn30
        '
        Me.DataGridViewTextBoxColumn30.HeaderText = "02"
        Me.DataGridViewTextBoxColumn30.Name = "DataGridViewTextBoxColumn30"
        '
        'DataGridViewTextBoxColumn31
        '
        Me.DataGridViewTextBoxColumn31.HeaderText = "03"
        Me.DataGridViewTextBoxColumn31.Name = "DataGridViewTextBoxColumn31"
        '
        'DataGridViewTextBoxColumn32
        '
        Me.DataGridViewTextBoxColumn32.HeaderText = "04"
        Me.DataGridViewTextBoxColumn32.Name = "DataGridViewTextBoxColumn32"
        '
        'DataGridViewTextBoxColumn33
        '
        Me.DataGridViewTextBoxColumn33.HeaderText = "05"
        Me.DataGridViewTextBoxColumn33.Name = "DataGridViewTextBoxColumn33"
        '
        'DataGridViewTextBoxColumn34
        '
        Me.DataGridViewTextBoxColumn34.HeaderText = "06"
        Me.DataGridViewTextBoxColumn34.Name = "DataGridViewTextBoxColumn34"
        '
        'Column15
        '
        Me.Column15.HeaderText = "07"
        Me.Column15.Name = "Column15"
        '
        'Column16
        '
        Me.Column16.HeaderText = "08"
        Me.Column16.Name = "Column16"
        '
        'Column17
        '
        Me.Column17.HeaderText = "09"
        Me.Column17.Name = "Column17"
        '
        'GroupBox19
        '
        Me.GroupBox19.Controls.Add(Me.Button11)
        Me.GroupBox19.Controls.Add(Me.Label80)
        Me.GroupBox19.Controls.Add(Me.Button16)
        Me.GroupBox19.Controls.Add(Me.Button14)
        Me.GroupBox19.Controls.Add(Me.Button13)
        Me.GroupBox19.Controls.Add(Me.ComboBox18)
        Me.GroupBox19.Controls.Add(Me.ComboBox16)
        Me.GroupBox19.Controls.Add(Me.ComboBox17)
        Me.GroupBox19.Controls.Add(Me.ComboBox14)
        Me.GroupBox19.Controls.Add(Me.ComboBox15)
        Me.GroupBox19.Controls.Add(Me.ComboBox13)
        Me.GroupBox19.Controls.Add(Me.ComboBox12)
        Me.GroupBox19.Controls.Add(Me.Button15)
        Me.GroupBox19.Controls.Add(Me.Panel6)
        Me.GroupBox19.Location = New System.Drawing.Point(6, 438)
        Me.GroupBox19.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox19.Name = "GroupBox19"
        Me.GroupBox19.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox19.Size = New System.Drawing.Size(774, 48)
        Me.GroupBox19.TabIndex = 274
        Me.GroupBox19.TabStop = False
        Me.GroupBox19.Text = "予想数字結果"
        '
        'Button11
        '
        Me.Button11.Enabled = False
        Me.Button11.Location = New System.Drawing.Point(226, 18)
        Me.Button11.Margin = New System.Windows.Forms.Padding(2)
        Me.Button11.Name = "Button11"
        Me.Button11.Size = New System.Drawing.Size(66, 22)
        Me.Button11.TabIndex = 279
        Me.Button11.Text = "当選抽出"
        Me.Button11.UseVisualStyleBackColor = True
        '
        'Label80
        '
        Me.Label80.AutoSize = True
        Me.Label80.Location = New System.Drawing.Point(318, 24)
        Me.Label80.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label80.Name = "Label80"
        Me.Label80.Size = New System.Drawing.Size(53, 12)
        Me.Label80.TabIndex = 278
        Me.Label80.Text = "当選数字"
        '
        'Button16
        '
        Me.Button16.Enabled = False
        Me.Button16.Location = New System.Drawing.Point(666, 18)
        Me.Button16.Margin = New System.Windows.Forms.Padding(2)
        Me.Button16.Name = "Button16"
        Me.Button16.Size = New System.Drawing.Size(102, 22)
        Me.Button16.TabIndex = 275
        Me.Button16.Text = "結果チェック開始"
        Me.Button16.UseVisualStyleBackColor = True
        '
        'Button14
        '
        Me.Button14.Location = New System.Drawing.Point(152, 18)
        Me.Button14.Margin = New System.Windows.Forms.Padding(2)
        Me.Button14.Name = "Button14"
        Me.Button14.Size = New System.Drawing.Size(66, 22)
        Me.Button14.TabIndex = 267
        Me.Button14.Text = "リセット"
        Me.Button14.UseVisualStyleBackColor = True
        '
        'Button13
        '
        Me.Button13.Location = New System.Drawing.Point(78, 18)
        Me.Button13.Margin = New System.Windows.Forms.Padding(2)
        Me.Button13.Name = "Button13"
        Me.Button13.Size = New System.Drawing.Size(66, 22)
        Me.Button13.TabIndex = 266
        Me.Button13.Text = "追加"
        Me.Button13.UseVisualStyleBackColor = True
        '
        'ComboBox18
        '
        Me.ComboBox18.FormattingEnabled = True
        Me.ComboBox18.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43"})
        Me.ComboBox18.Location = New System.Drawing.Point(618, 20)
        Me.ComboBox18.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox18.Name = "ComboBox18"
        Me.ComboBox18.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox18.TabIndex = 274
        Me.ComboBox18.Text = "ﾎﾞ"
        '
        'ComboBox16
        '
        Me.ComboBox16.FormattingEnabled = True
        Me.ComboBox16.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43"})
        Me.ComboBox16.Location = New System.Drawing.Point(534, 20)
        Me.ComboBox16.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox16.Name = "ComboBox16"
        Me.ComboBox16.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox16.TabIndex = 272
        Me.ComboBox16.Text = "05"
        '
        'ComboBox17
        '
        Me.ComboBox17.FormattingEnabled = True
        Me.ComboBox17.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43"})
        Me.ComboBox17.Location = New System.Drawing.Point(574, 20)
        Me.ComboBox17.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox17.Name = "ComboBox17"
        Me.ComboBox17.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox17.TabIndex = 273
        Me.ComboBox17.Text = "06"
        '
        'ComboBox14
        '
        Me.ComboBox14.FormattingEnabled = True
        Me.ComboBox14.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43"})
        Me.ComboBox14.Location = New System.Drawing.Point(456, 20)
        Me.ComboBox14.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox14.Name = "ComboBox14"
        Me.ComboBox14.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox14.TabIndex = 270
        Me.ComboBox14.Text = "03"
        '
        'ComboBox15
        '
        Me.ComboBox15.FormattingEnabled = True
        Me.ComboBox15.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43"})
        Me.ComboBox15.Location = New System.Drawing.Point(494, 20)
        Me.ComboBox15.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox15.Name = "ComboBox15"
        Me.ComboBox15.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox15.TabIndex = 271
        Me.ComboBox15.Text = "04"
        '
        'ComboBox13
        '
        Me.ComboBox13.FormattingEnabled = True
        Me.ComboBox13.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43"})
        Me.ComboBox13.Location = New System.Drawing.Point(418, 20)
        Me.ComboBox13.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox13.Name = "ComboBox13"
        Me.ComboBox13.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox13.TabIndex = 269
        Me.ComboBox13.Text = "02"
        '
        'ComboBox12
        '
        Me.ComboBox12.FormattingEnabled = True
        Me.ComboBox12.Items.AddRange(New Object() {"01", "02", "03", "04", "05", "06", "07", "08", "09", "10", "11", "12", "13", "14", "15", "16", "17", "18", "19", "20", "21", "22", "23", "24", "25", "26", "27", "28", "29", "30", "31", "32", "33", "34", "35", "36", "37", "38", "39", "40", "41", "42", "43"})
        Me.ComboBox12.Location = New System.Drawing.Point(378, 20)
        Me.ComboBox12.Margin = New System.Windows.Forms.Padding(2)
        Me.ComboBox12.Name = "ComboBox12"
        Me.ComboBox12.Size = New System.Drawing.Size(38, 20)
        Me.ComboBox12.TabIndex = 268
        Me.ComboBox12.Text = "01"
        '
        'Button15
        '
        Me.Button15.Location = New System.Drawing.Point(6, 18)
        Me.Button15.Margin = New System.Windows.Forms.Padding(2)
        Me.Button15.Name = "Button15"
        Me.Button15.Size = New System.Drawing.Size(66, 22)
        Me.Button15.TabIndex = 265
        Me.Button15.Text = "開く"
        Me.Button15.UseVisualStyleBackColor = True
        '
        'Panel6
        '
        Me.Panel6.Dock = System.Windows.Forms.DockStyle.Fill
        Me.Panel6.Location = New System.Drawing.Point(2, 14)
        Me.Panel6.Margin = New System.Windows.Forms.Padding(2)
        Me.Panel6.Name = "Panel6"
        Me.Panel6.Size = New System.Drawing.Size(770, 32)
        Me.Panel6.TabIndex = 280
        '
        'GroupBox18
        '
        Me.GroupBox18.Controls.Add(Me.ListBox2)
        Me.GroupBox18.Location = New System.Drawing.Point(6, 6)
        Me.GroupBox18.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox18.Name = "GroupBox18"
        Me.GroupBox18.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox18.Size = New System.Drawing.Size(152, 428)
        Me.GroupBox18.TabIndex = 267
        Me.GroupBox18.TabStop = False
        Me.GroupBox18.Text = "予想数字"
        '
        'ListBox2
        '
        Me.ListBox2.FormattingEnabled = True
        Me.ListBox2.ItemHeight = 12
        Me.ListBox2.Location = New System.Drawing.Point(6, 18)
        Me.ListBox2.Margin = New System.Windows.Forms.Padding(2)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        Me.ListBox2.Size = New System.Drawing.Size(140, 400)
        Me.ListBox2.TabIndex = 0
        '
        'GroupBox21
        '
        Me.GroupBox21.BackColor = System.Drawing.Color.WhiteSmoke
        Me.GroupBox21.Controls.Add(Me.Label82)
        Me.GroupBox21.Controls.Add(Me.TL92)
        Me.GroupBox21.Controls.Add(Me.TL82)
        Me.GroupBox21.Controls.Add(Me.TL72)
        Me.GroupBox21.Controls.Add(Me.TL62)
        Me.GroupBox21.Controls.Add(Me.TL52)
        Me.GroupBox21.Controls.Add(Me.TL42)
        Me.GroupBox21.Controls.Add(Me.TL32)
        Me.GroupBox21.Controls.Add(Me.TL22)
        Me.GroupBox21.Controls.Add(Me.TL12)
        Me.GroupBox21.Controls.Add(Me.TL91)
        Me.GroupBox21.Controls.Add(Me.TL9)
        Me.GroupBox21.Controls.Add(Me.TL8)
        Me.GroupBox21.Controls.Add(Me.TL7)
        Me.GroupBox21.Controls.Add(Me.TL6)
        Me.GroupBox21.Controls.Add(Me.Label92)
        Me.GroupBox21.Controls.Add(Me.TL51)
        Me.GroupBox21.Controls.Add(Me.TL41)
        Me.GroupBox21.Controls.Add(Me.TL31)
        Me.GroupBox21.Controls.Add(Me.TL21)
        Me.GroupBox21.Controls.Add(Me.TL11)
        Me.GroupBox21.Controls.Add(Me.Label73)
        Me.GroupBox21.Controls.Add(Me.Label72)
        Me.GroupBox21.Controls.Add(Me.Label71)
        Me.GroupBox21.Controls.Add(Me.TL5)
        Me.GroupBox21.Controls.Add(Me.TL4)
        Me.GroupBox21.Controls.Add(Me.TL3)
        Me.GroupBox21.Controls.Add(Me.TL2)
        Me.GroupBox21.Controls.Add(Me.TL1)
        Me.GroupBox21.Controls.Add(Me.Label85)
        Me.GroupBox21.Controls.Add(Me.Label79)
        Me.GroupBox21.Controls.Add(Me.Label74)
        Me.GroupBox21.Controls.Add(Me.Label75)
        Me.GroupBox21.Controls.Add(Me.Label76)
        Me.GroupBox21.Controls.Add(Me.Label77)
        Me.GroupBox21.Controls.Add(Me.Label78)
        Me.GroupBox21.Controls.Add(Me.Label70)
        Me.GroupBox21.Controls.Add(Me.Label69)
        Me.GroupBox21.Controls.Add(Me.Label68)
        Me.GroupBox21.Controls.Add(Me.Label67)
        Me.GroupBox21.Controls.Add(Me.Label66)
        Me.GroupBox21.Controls.Add(Me.Label91)
        Me.GroupBox21.Controls.Add(Me.Label93)
        Me.GroupBox21.Controls.Add(Me.PB1)
        Me.GroupBox21.Location = New System.Drawing.Point(162, 186)
        Me.GroupBox21.Margin = New System.Windows.Forms.Padding(2)
        Me.GroupBox21.Name = "GroupBox21"
        Me.GroupBox21.Padding = New System.Windows.Forms.Padding(2)
        Me.GroupBox21.Size = New System.Drawing.Size(614, 246)
        Me.GroupBox21.TabIndex = 276
        Me.GroupBox21.TabStop = False
        Me.GroupBox21.Text = "当選結果"
        '
        'Label82
        '
        Me.Label82.Location = New System.Drawing.Point(542, 208)
        Me.Label82.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label82.Name = "Label82"
        Me.Label82.Size = New System.Drawing.Size(68, 22)
        Me.Label82.TabIndex = 49
        Me.Label82.Text = "(有効当選)"
        Me.Label82.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TL92
        '
        Me.TL92.Location = New System.Drawing.Point(490, 208)
        Me.TL92.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.TL92.Name = "TL92"
        Me.TL92.Size = New System.Drawing.Size(44, 22)
        Me.TL92.TabIndex = 48
        Me.TL92.Text = "0 %"
        Me.TL92.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TL82
        '
        Me.TL82.Location = New System.Drawing.Point(490, 180)
        Me.TL82.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.TL82.Name = "TL82"
        Me.TL82.Size = New System.Drawing.Size(44, 22)
        Me.TL82.TabIndex = 47
        Me.TL82.Text = "0 %"
        Me.TL82.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TL72
        '
        Me.TL72.Location = New System.Drawing.Point(490, 158)
        Me.TL72.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.TL72.Name = "TL72"
        Me.TL72.Size = New System.Drawing.Size(44, 22)
        Me.TL72.TabIndex = 46
        Me.TL72.Text = "0 %"
        Me.TL72.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TL62
        '
        Me.TL62.Location = New System.Drawing.Point(490, 138)
        Me.TL62.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.TL62.Name = "TL62"
        Me.TL62.Size = New System.Drawing.Size(44, 22)
        Me.TL62.TabIndex = 45
        Me.TL62.Text = "0 %"
        Me.TL62.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TL52
        '
        Me.TL52.Location = New System.Drawing.Point(454, 118)
        Me.TL52.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.TL52.Name = "TL52"
        Me.TL52.Size = New System.Drawing.Size(80, 22)
        Me.TL52.TabIndex = 44
        Me.TL52.Text = "0 %"
        Me.TL52.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TL42
        '
        Me.TL42.Location = New System.Drawing.Point(454, 96)
        Me.TL42.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.TL42.Name = "TL42"
        Me.TL42.Size = New System.Drawing.Size(80, 22)
        Me.TL42.TabIndex = 43
        Me.TL42.Text = "0 %"
        Me.TL42.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TL32
        '
        Me.TL32.Location = New System.Drawing.Point(454, 74)
        Me.TL32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.TL32.Name = "TL32"
        Me.TL32.Size = New System.Drawing.Size(80, 22)
        Me.TL32.TabIndex = 42
        Me.TL32.Text = "0 %"
        Me.TL32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TL22
        '
        Me.TL22.Location = New System.Drawing.Point(454, 54)
        Me.TL22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.TL22.Name = "TL22"
        Me.TL22.Size = New System.Drawing.Size(80, 22)
        Me.TL22.TabIndex = 41
        Me.TL22.Text = "0 %"
        Me.TL22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TL12
        '
        Me.TL12.Location = New System.Drawing.Point(454, 34)
        Me.TL12.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.TL12.Name = "TL12"
        Me.TL12.Size = New System.Drawing.Size(80, 22)
        Me.TL12.TabIndex = 40
        Me.TL12.Text = "0 %"
        Me.TL12.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TL91
        '
        Me.TL91.Location = New System.Drawing.Point(330, 208)
        Me.TL91.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.TL91.Name = "TL91"
        Me.TL91.Size = New System.Drawing.Size(98, 22)
        Me.TL91.TabIndex = 39
        Me.TL91.Text = "0"
        Me.TL91.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TL9
        '
        Me.TL9.Location = New System.Drawing.Point(218, 208)
        Me.TL9.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.TL9.Name = "TL9"
        Me.TL9.Size = New System.Drawing.Size(98, 22)
        Me.TL9.TabIndex = 38
        Me.TL9.Text = "0"
        Me.TL9.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TL8
        '
        Me.TL8.Location = New System.Drawing.Point(270, 180)
        Me.TL8.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.TL8.Name = "TL8"
        Me.TL8.Size = New System.Drawing.Size(44, 22)
        Me.TL8.TabIndex = 31
        Me.TL8.Text = "0"
        Me.TL8.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TL7
        '
        Me.TL7.Location = New System.Drawing.Point(270, 158)
        Me.TL7.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.TL7.Name = "TL7"
        Me.TL7.Size = New System.Drawing.Size(44, 22)
        Me.TL7.TabIndex = 30
        Me.TL7.Text = "0"
        Me.TL7.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TL6
        '
        Me.TL6.Location = New System.Drawing.Point(270, 138)
        Me.TL6.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.TL6.Name = "TL6"
        Me.TL6.Size = New System.Drawing.Size(44, 22)
        Me.TL6.TabIndex = 29
        Me.TL6.Text = "0"
        Me.TL6.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label92
        '
        Me.Label92.Location = New System.Drawing.Point(42, 208)
        Me.Label92.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label92.Name = "Label92"
        Me.Label92.Size = New System.Drawing.Size(58, 22)
        Me.Label92.TabIndex = 27
        Me.Label92.Text = "合計"
        Me.Label92.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TL51
        '
        Me.TL51.Location = New System.Drawing.Point(348, 118)
        Me.TL51.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.TL51.Name = "TL51"
        Me.TL51.Size = New System.Drawing.Size(80, 22)
        Me.TL51.TabIndex = 25
        Me.TL51.Text = "0"
        Me.TL51.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TL41
        '
        Me.TL41.Location = New System.Drawing.Point(348, 96)
        Me.TL41.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.TL41.Name = "TL41"
        Me.TL41.Size = New System.Drawing.Size(80, 22)
        Me.TL41.TabIndex = 24
        Me.TL41.Text = "0"
        Me.TL41.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TL31
        '
        Me.TL31.Location = New System.Drawing.Point(348, 74)
        Me.TL31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.TL31.Name = "TL31"
        Me.TL31.Size = New System.Drawing.Size(80, 22)
        Me.TL31.TabIndex = 23
        Me.TL31.Text = "0"
        Me.TL31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TL21
        '
        Me.TL21.Location = New System.Drawing.Point(348, 54)
        Me.TL21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.TL21.Name = "TL21"
        Me.TL21.Size = New System.Drawing.Size(80, 22)
        Me.TL21.TabIndex = 22
        Me.TL21.Text = "0"
        Me.TL21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TL11
        '
        Me.TL11.Location = New System.Drawing.Point(348, 34)
        Me.TL11.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.TL11.Name = "TL11"
        Me.TL11.Size = New System.Drawing.Size(80, 22)
        Me.TL11.TabIndex = 21
        Me.TL11.Text = "0"
        Me.TL11.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label73
        '
        Me.Label73.Location = New System.Drawing.Point(42, 180)
        Me.Label73.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label73.Name = "Label73"
        Me.Label73.Size = New System.Drawing.Size(60, 22)
        Me.Label73.TabIndex = 7
        Me.Label73.Text = "無当選"
        Me.Label73.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label72
        '
        Me.Label72.Location = New System.Drawing.Point(42, 158)
        Me.Label72.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label72.Name = "Label72"
        Me.Label72.Size = New System.Drawing.Size(60, 22)
        Me.Label72.TabIndex = 6
        Me.Label72.Text = "1数字当選"
        Me.Label72.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label71
        '
        Me.Label71.Location = New System.Drawing.Point(42, 138)
        Me.Label71.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label71.Name = "Label71"
        Me.Label71.Size = New System.Drawing.Size(60, 22)
        Me.Label71.TabIndex = 5
        Me.Label71.Text = "2数字当選"
        Me.Label71.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'TL5
        '
        Me.TL5.Location = New System.Drawing.Point(270, 118)
        Me.TL5.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.TL5.Name = "TL5"
        Me.TL5.Size = New System.Drawing.Size(44, 22)
        Me.TL5.TabIndex = 20
        Me.TL5.Text = "0"
        Me.TL5.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TL4
        '
        Me.TL4.Location = New System.Drawing.Point(270, 96)
        Me.TL4.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.TL4.Name = "TL4"
        Me.TL4.Size = New System.Drawing.Size(44, 22)
        Me.TL4.TabIndex = 19
        Me.TL4.Text = "0"
        Me.TL4.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TL3
        '
        Me.TL3.Location = New System.Drawing.Point(270, 74)
        Me.TL3.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.TL3.Name = "TL3"
        Me.TL3.Size = New System.Drawing.Size(44, 22)
        Me.TL3.TabIndex = 18
        Me.TL3.Text = "0"
        Me.TL3.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TL2
        '
        Me.TL2.Location = New System.Drawing.Point(270, 54)
        Me.TL2.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.TL2.Name = "TL2"
        Me.TL2.Size = New System.Drawing.Size(44, 22)
        Me.TL2.TabIndex = 17
        Me.TL2.Text = "0"
        Me.TL2.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TL1
        '
        Me.TL1.Location = New System.Drawing.Point(270, 34)
        Me.TL1.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.TL1.Name = "TL1"
        Me.TL1.Size = New System.Drawing.Size(44, 22)
        Me.TL1.TabIndex = 16
        Me.TL1.Text = "0"
        Me.TL1.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label85
        '
        Me.Label85.Location = New System.Drawing.Point(220, 12)
        Me.Label85.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label85.Name = "Label85"
        Me.Label85.Size = New System.Drawing.Size(108, 22)
        Me.Label85.TabIndex = 15
        Me.Label85.Text = "当選数"
        Me.Label85.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label79
        '
        Me.Label79.Location = New System.Drawing.Point(122, 118)
        Me.Label79.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label79.Name = "Label79"
        Me.Label79.Size = New System.Drawing.Size(80, 22)
        Me.Label79.TabIndex = 14
        Me.Label79.Text = "1,000"
        Me.Label79.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label74
        '
        Me.Label74.Location = New System.Drawing.Point(122, 96)
        Me.Label74.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label74.Name = "Label74"
        Me.Label74.Size = New System.Drawing.Size(80, 22)
        Me.Label74.TabIndex = 13
        Me.Label74.Text = "9,500"
        Me.Label74.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label75
        '
        Me.Label75.Location = New System.Drawing.Point(122, 74)
        Me.Label75.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label75.Name = "Label75"
        Me.Label75.Size = New System.Drawing.Size(80, 22)
        Me.Label75.TabIndex = 12
        Me.Label75.Text = "500,000"
        Me.Label75.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label76
        '
        Me.Label76.Location = New System.Drawing.Point(122, 54)
        Me.Label76.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label76.Name = "Label76"
        Me.Label76.Size = New System.Drawing.Size(80, 22)
        Me.Label76.TabIndex = 11
        Me.Label76.Text = "15,000,000"
        Me.Label76.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label77
        '
        Me.Label77.Location = New System.Drawing.Point(122, 34)
        Me.Label77.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label77.Name = "Label77"
        Me.Label77.Size = New System.Drawing.Size(80, 22)
        Me.Label77.TabIndex = 10
        Me.Label77.Text = "100,000,000"
        Me.Label77.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label78
        '
        Me.Label78.Location = New System.Drawing.Point(110, 12)
        Me.Label78.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label78.Name = "Label78"
        Me.Label78.Size = New System.Drawing.Size(108, 22)
        Me.Label78.TabIndex = 9
        Me.Label78.Text = "理論当選金額"
        Me.Label78.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label70
        '
        Me.Label70.Location = New System.Drawing.Point(42, 118)
        Me.Label70.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label70.Name = "Label70"
        Me.Label70.Size = New System.Drawing.Size(60, 22)
        Me.Label70.TabIndex = 4
        Me.Label70.Text = "5等当選数"
        Me.Label70.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label69
        '
        Me.Label69.Location = New System.Drawing.Point(42, 96)
        Me.Label69.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label69.Name = "Label69"
        Me.Label69.Size = New System.Drawing.Size(60, 22)
        Me.Label69.TabIndex = 3
        Me.Label69.Text = "4等当選数"
        Me.Label69.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label68
        '
        Me.Label68.Location = New System.Drawing.Point(42, 74)
        Me.Label68.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label68.Name = "Label68"
        Me.Label68.Size = New System.Drawing.Size(60, 22)
        Me.Label68.TabIndex = 2
        Me.Label68.Text = "3等当選数"
        Me.Label68.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label67
        '
        Me.Label67.Location = New System.Drawing.Point(42, 54)
        Me.Label67.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label67.Name = "Label67"
        Me.Label67.Size = New System.Drawing.Size(60, 22)
        Me.Label67.TabIndex = 1
        Me.Label67.Text = "2等当選数"
        Me.Label67.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label66
        '
        Me.Label66.Location = New System.Drawing.Point(42, 34)
        Me.Label66.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label66.Name = "Label66"
        Me.Label66.Size = New System.Drawing.Size(60, 22)
        Me.Label66.TabIndex = 0
        Me.Label66.Text = "1等当選数"
        Me.Label66.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'Label91
        '
        Me.Label91.Location = New System.Drawing.Point(330, 12)
        Me.Label91.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label91.Name = "Label91"
        Me.Label91.Size = New System.Drawing.Size(108, 22)
        Me.Label91.TabIndex = 26
        Me.Label91.Text = "当選金額"
        Me.Label91.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'Label93
        '
        Me.Label93.Location = New System.Drawing.Point(440, 12)
        Me.Label93.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label93.Name = "Label93"
        Me.Label93.Size = New System.Drawing.Size(108, 22)
        Me.Label93.TabIndex = 28
        Me.Label93.Text = "当選確率"
        Me.Label93.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        '
        'PB1
        '
        Me.PB1.BackColor = System.Drawing.Color.WhiteSmoke
        Me.PB1.Dock = System.Windows.Forms.DockStyle.Fill
        Me.PB1.Location = New System.Drawing.Point(2, 14)
        Me.PB1.Margin = New System.Windows.Forms.Padding(2)
        Me.PB1.Name = "PB1"
        Me.PB1.Size = New System.Drawing.Size(610, 230)
        Me.PB1.TabIndex = 50
        Me.PB1.TabStop = False
        '
        'TabPage4
        '
        Me.TabPage4.Controls.Add(Me.GroupBox27)
        Me.TabPage4.Controls.Add(Me.GroupBox26)
        Me.TabPage4.Controls.Add(Me.GroupBox25)
        Me.TabPage4.Controls.Add(Me.GroupBox24)
        Me.TabPage4.Controls.Add(Me.GroupBox23)
        Me.TabPage4.Controls.Add(Me.GroupBox22)
        Me.TabPage4.Controls.Add(Me.GroupBox15)
        Me.TabPage4.Location = New System.Drawing.Point(4, 21)
        Me.TabPage4.Name = "TabPage4"
        Me.TabPage4.Padding = New System.Windows.Forms.Padding(3)
        Me.TabPage4.Size = New System.Drawing.Size(784, 495)
        Me.TabPage4.TabIndex = 5
        Me.TabPage4.Text = "用紙印刷"
        Me.TabPage4.UseVisualStyleBackColor = True
        '
        'GroupBox27
        '
        Me.GroupBox27.Location = New System.Drawing.Point(8, 438)
        Me.GroupBox27.Name = "GroupBox27"
        Me.GroupBox27.Size = New System.Drawing.Size(152, 48)
        Me.GroupBox27.TabIndex = 276
        Me.GroupBox27.TabStop = False
        '
        'GroupBox26
        '
        Me.GroupBox26.Controls.Add(Me.Button21)
        Me.GroupBox26.Controls.Add(Me.Button22)
        Me.GroupBox26.Location = New System.Drawing.Point(627, 438)
        Me.GroupBox26.Name = "GroupBox26"
        Me.GroupBox26.Size = New System.Drawing.Size(148, 48)
        Me.GroupBox26.TabIndex = 275
        Me.GroupBox26.TabStop = False
        '
        'Button21
        '
        Me.Button21.Location = New System.Drawing.Point(75, 17)
        Me.Button21.Margin = New System.Windows.Forms.Padding(2)
        Me.Button21.Name = "Button21"
        Me.Button21.Size = New System.Drawing.Size(66, 22)
        Me.Button21.TabIndex = 272
        Me.Button21.Text = "印刷"
        Me.Button21.UseVisualStyleBackColor = True
    End Sub

End Class
