Partial Class Form1
    Inherits System.Windows.Forms.Form

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponentPart6()
        Dim resources As System.ComponentModel.ComponentResourceManager = New System.ComponentModel.ComponentResourceManager(GetType(Form1))
        '
        'Button22
        '
        Button22.Location = New System.Drawing.Point(5, 17)
        Button22.Margin = New System.Windows.Forms.Padding(2)
        Button22.Name = "Button22"
        Button22.Size = New System.Drawing.Size(66, 22)
        Button22.TabIndex = 270
        Button22.Text = "印刷設定"
        Button22.UseVisualStyleBackColor = True
        '
        'GroupBox25
        '
        GroupBox25.Controls.Add(Button20)
        GroupBox25.Controls.Add(Button18)
        GroupBox25.Controls.Add(Button19)
        GroupBox25.Location = New System.Drawing.Point(325, 438)
        GroupBox25.Name = "GroupBox25"
        GroupBox25.Size = New System.Drawing.Size(296, 48)
        GroupBox25.TabIndex = 273
        GroupBox25.TabStop = False
        '
        'Button20
        '
        Button20.Location = New System.Drawing.Point(148, 17)
        Button20.Margin = New System.Windows.Forms.Padding(2)
        Button20.Name = "Button20"
        Button20.Size = New System.Drawing.Size(66, 22)
        Button20.TabIndex = 272
        Button20.Text = "保存"
        Button20.UseVisualStyleBackColor = True
        '
        'Button18
        '
        Button18.Location = New System.Drawing.Point(8, 17)
        Button18.Margin = New System.Windows.Forms.Padding(2)
        Button18.Name = "Button18"
        Button18.Size = New System.Drawing.Size(66, 22)
        Button18.TabIndex = 270
        Button18.Text = "開く"
        Button18.UseVisualStyleBackColor = True
        '
        'Button19
        '
        Button19.Location = New System.Drawing.Point(78, 17)
        Button19.Margin = New System.Windows.Forms.Padding(2)
        Button19.Name = "Button19"
        Button19.Size = New System.Drawing.Size(66, 22)
        Button19.TabIndex = 271
        Button19.Text = "リセット"
        Button19.UseVisualStyleBackColor = True
        '
        'GroupBox24
        '
        GroupBox24.Controls.Add(Button12)
        GroupBox24.Controls.Add(Button17)
        GroupBox24.Location = New System.Drawing.Point(166, 438)
        GroupBox24.Name = "GroupBox24"
        GroupBox24.Size = New System.Drawing.Size(152, 48)
        GroupBox24.TabIndex = 272
        GroupBox24.TabStop = False
        '
        'Button12
        '
        Button12.Location = New System.Drawing.Point(8, 17)
        Button12.Margin = New System.Windows.Forms.Padding(2)
        Button12.Name = "Button12"
        Button12.Size = New System.Drawing.Size(66, 22)
        Button12.TabIndex = 270
        Button12.Text = "開く"
        Button12.UseVisualStyleBackColor = True
        '
        'Button17
        '
        Button17.Location = New System.Drawing.Point(78, 17)
        Button17.Margin = New System.Windows.Forms.Padding(2)
        Button17.Name = "Button17"
        Button17.Size = New System.Drawing.Size(66, 22)
        Button17.TabIndex = 271
        Button17.Text = "リセット"
        Button17.UseVisualStyleBackColor = True
        '
        'GroupBox23
        '
        GroupBox23.Controls.Add(Label97)
        GroupBox23.Controls.Add(Label96)
        GroupBox23.Controls.Add(Label95)
        GroupBox23.Controls.Add(DGV)
        GroupBox23.Location = New System.Drawing.Point(325, 5)
        GroupBox23.Margin = New System.Windows.Forms.Padding(2)
        GroupBox23.Name = "GroupBox23"
        GroupBox23.Padding = New System.Windows.Forms.Padding(2)
        GroupBox23.Size = New System.Drawing.Size(450, 428)
        GroupBox23.TabIndex = 269
        GroupBox23.TabStop = False
        GroupBox23.Text = "印刷組合せ"
        '
        'Label97
        '
        Label97.BackColor = System.Drawing.Color.White
        Label97.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label97.Location = New System.Drawing.Point(130, 406)
        Label97.Name = "Label97"
        Label97.Size = New System.Drawing.Size(313, 20)
        Label97.TabIndex = 7
        Label97.Text = "印刷する：0 / 印刷済み：0 / 保留：0 / クイックピック：0"
        Label97.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label96
        '
        Label96.BackColor = System.Drawing.Color.White
        Label96.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label96.Location = New System.Drawing.Point(73, 406)
        Label96.Name = "Label96"
        Label96.Size = New System.Drawing.Size(57, 20)
        Label96.TabIndex = 6
        Label96.Text = "0"
        Label96.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label95
        '
        Label95.BackColor = System.Drawing.Color.White
        Label95.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Label95.Location = New System.Drawing.Point(8, 406)
        Label95.Name = "Label95"
        Label95.Size = New System.Drawing.Size(66, 20)
        Label95.TabIndex = 5
        Label95.Text = "登録数"
        Label95.TextAlign = System.Drawing.ContentAlignment.MiddleLeft
        '
        'DGV
        '
        DGV.AllowDrop = True
        DGV.AllowUserToAddRows = False
        DGV.AllowUserToDeleteRows = False
        DGV.AutoSizeColumnsMode = System.Windows.Forms.DataGridViewAutoSizeColumnsMode.DisplayedCells
        DGV.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DGV.Columns.AddRange(New System.Windows.Forms.DataGridViewColumn() {Column18, Column19, Column20, Column21, Column22, Column23, Column24})
        DGV.ContextMenuStrip = ContextMenuStrip1
        DGV.Location = New System.Drawing.Point(8, 18)
        DGV.Name = "DGV"
        DGV.RowTemplate.Height = 21
        DGV.Size = New System.Drawing.Size(435, 388)
        DGV.TabIndex = 4
        '
        'Column18
        '
        Column18.FillWeight = 57.44501!
        Column18.HeaderText = "01"
        Column18.MaxInputLength = 2
        Column18.Name = "Column18"
        Column18.Width = 42
        '
        'Column19
        '
        Column19.FillWeight = 57.44501!
        Column19.HeaderText = "02"
        Column19.MaxInputLength = 2
        Column19.Name = "Column19"
        Column19.Width = 42
        '
        'Column20
        '
        Column20.FillWeight = 57.44501!
        Column20.HeaderText = "03"
        Column20.MaxInputLength = 2
        Column20.Name = "Column20"
        Column20.Width = 42
        '
        'Column21
        '
        Column21.FillWeight = 57.44501!
        Column21.HeaderText = "04"
        Column21.MaxInputLength = 2
        Column21.Name = "Column21"
        Column21.Width = 42
        '
        'Column22
        '
        Column22.FillWeight = 57.44501!
        Column22.HeaderText = "05"
        Column22.MaxInputLength = 2
        Column22.Name = "Column22"
        Column22.Width = 42
        '
        'Column23
        '
        Column23.FillWeight = 57.44501!
        Column23.HeaderText = "06"
        Column23.MaxInputLength = 2
        Column23.Name = "Column23"
        Column23.Width = 42
        '
        'Column24
        '
        Column24.FillWeight = 355.33!
        Column24.HeaderText = "印刷状況"
        Column24.Items.AddRange(New Object() {"印刷する", "印刷済み", "保留", "クイックピック"})
        Column24.Name = "Column24"
        Column24.Resizable = System.Windows.Forms.DataGridViewTriState.[True]
        Column24.SortMode = System.Windows.Forms.DataGridViewColumnSortMode.Automatic
        Column24.Width = 78
        '
        'ContextMenuStrip1
        '
        ContextMenuStrip1.Items.AddRange(New System.Windows.Forms.ToolStripItem() {ToolStripMenuItem2})
        ContextMenuStrip1.Name = "ContextMenuStrip1"
        ContextMenuStrip1.Size = New System.Drawing.Size(95, 26)
        '
        'ToolStripMenuItem2
        '
        ToolStripMenuItem2.Name = "ToolStripMenuItem2"
        ToolStripMenuItem2.Size = New System.Drawing.Size(94, 22)
        ToolStripMenuItem2.Text = "削除"
        '
        'GroupBox22
        '
        GroupBox22.Controls.Add(Label89)
        GroupBox22.Controls.Add(Label90)
        GroupBox22.Controls.Add(Label94)
        GroupBox22.Controls.Add(ListBox4)
        GroupBox22.Location = New System.Drawing.Point(166, 5)
        GroupBox22.Margin = New System.Windows.Forms.Padding(2)
        GroupBox22.Name = "GroupBox22"
        GroupBox22.Padding = New System.Windows.Forms.Padding(2)
        GroupBox22.Size = New System.Drawing.Size(152, 428)
        GroupBox22.TabIndex = 268
        GroupBox22.TabStop = False
        GroupBox22.Text = "保存予想数字"
        '
        'Label89
        '
        Label89.AutoSize = True
        Label89.Location = New System.Drawing.Point(130, 410)
        Label89.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label89.Name = "Label89"
        Label89.Size = New System.Drawing.Size(17, 12)
        Label89.TabIndex = 3
        Label89.Text = "口"
        Label89.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label90
        '
        Label90.Location = New System.Drawing.Point(54, 410)
        Label90.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label90.Name = "Label90"
        Label90.Size = New System.Drawing.Size(76, 12)
        Label90.TabIndex = 2
        Label90.Text = "0"
        Label90.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label94
        '
        Label94.AutoSize = True
        Label94.Location = New System.Drawing.Point(6, 410)
        Label94.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label94.Name = "Label94"
        Label94.Size = New System.Drawing.Size(41, 12)
        Label94.TabIndex = 1
        Label94.Text = "出力数"
        Label94.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ListBox4
        '
        ListBox4.FormattingEnabled = True
        ListBox4.ItemHeight = 12
        ListBox4.Location = New System.Drawing.Point(6, 18)
        ListBox4.Margin = New System.Windows.Forms.Padding(2)
        ListBox4.Name = "ListBox4"
        ListBox4.Size = New System.Drawing.Size(140, 388)
        ListBox4.TabIndex = 0
        '
        'GroupBox15
        '
        GroupBox15.Controls.Add(Label65)
        GroupBox15.Controls.Add(Label87)
        GroupBox15.Controls.Add(Label88)
        GroupBox15.Controls.Add(ListBox3)
        GroupBox15.Location = New System.Drawing.Point(7, 5)
        GroupBox15.Margin = New System.Windows.Forms.Padding(2)
        GroupBox15.Name = "GroupBox15"
        GroupBox15.Padding = New System.Windows.Forms.Padding(2)
        GroupBox15.Size = New System.Drawing.Size(152, 428)
        GroupBox15.TabIndex = 267
        GroupBox15.TabStop = False
        GroupBox15.Text = "予想計算数字"
        '
        'Label65
        '
        Label65.AutoSize = True
        Label65.Location = New System.Drawing.Point(130, 410)
        Label65.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label65.Name = "Label65"
        Label65.Size = New System.Drawing.Size(17, 12)
        Label65.TabIndex = 3
        Label65.Text = "口"
        Label65.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label87
        '
        Label87.Location = New System.Drawing.Point(54, 410)
        Label87.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label87.Name = "Label87"
        Label87.Size = New System.Drawing.Size(76, 12)
        Label87.TabIndex = 2
        Label87.Text = "0"
        Label87.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'Label88
        '
        Label88.AutoSize = True
        Label88.Location = New System.Drawing.Point(6, 410)
        Label88.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Label88.Name = "Label88"
        Label88.Size = New System.Drawing.Size(41, 12)
        Label88.TabIndex = 1
        Label88.Text = "出力数"
        Label88.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'ListBox3
        '
        ListBox3.FormattingEnabled = True
        ListBox3.ItemHeight = 12
        ListBox3.Location = New System.Drawing.Point(6, 18)
        ListBox3.Margin = New System.Windows.Forms.Padding(2)
        ListBox3.Name = "ListBox3"
        ListBox3.SelectionMode = System.Windows.Forms.SelectionMode.MultiSimple
        ListBox3.Size = New System.Drawing.Size(140, 388)
        ListBox3.TabIndex = 0
        '
        'SFD1
        '
        SFD1.Filter = "テキストファイル|*.txt"
        '
        'OFD1
        '
        OFD1.FileName = "*.txt"
        OFD1.Filter = "テキストファイル|*.txt"
        '
        'DGV23
        '
        DGV23.ColumnHeadersHeightSizeMode = System.Windows.Forms.DataGridViewColumnHeadersHeightSizeMode.AutoSize
        DGV23.Location = New System.Drawing.Point(5, 18)
        DGV23.Name = "DGV23"
        DGV23.RowTemplate.Height = 21
        DGV23.Size = New System.Drawing.Size(767, 436)
        DGV23.TabIndex = 5
        '
        'PrintDialog1
        '
        PrintDialog1.Document = PrintDocument1
        PrintDialog1.UseEXDialog = True
        '
        'Form1
        '
        Me.AutoScaleDimensions = New System.Drawing.SizeF(96.0!, 96.0!)
        Me.AutoScaleMode = System.Windows.Forms.AutoScaleMode.Dpi
        Me.AutoSize = True
        Me.ClientSize = New System.Drawing.Size(792, 566)
        Me.Controls.Add(Panel1)
        Me.Controls.Add(SS1)
        Me.Controls.Add(MS1)
        Me.Icon = CType(resources.GetObject("$this.Icon"), System.Drawing.Icon)
        Me.MainMenuStrip = MS1
        Me.Margin = New System.Windows.Forms.Padding(2)
        Me.MinimumSize = New System.Drawing.Size(800, 600)
        Me.Name = "Form1"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.Manual
        Me.Text = "LOTO WORKER"
        SS1.ResumeLayout(False)
        SS1.PerformLayout()
        MS1.ResumeLayout(False)
        MS1.PerformLayout()
        Panel1.ResumeLayout(False)
        TabControl1.ResumeLayout(False)
        TabPage0.ResumeLayout(False)
        GroupBox17.ResumeLayout(False)
        GroupBox13.ResumeLayout(False)
        GroupBox12.ResumeLayout(False)
        GroupBox12.PerformLayout()
        Panel5.ResumeLayout(False)
        GroupBox11.ResumeLayout(False)
        GroupBox7.ResumeLayout(False)
        GroupBox7.PerformLayout()
        GroupBox8.ResumeLayout(False)
        GroupBox8.PerformLayout()
        GroupBox6.ResumeLayout(False)
        CType(TrackBar48, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar47, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar46, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar45, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar44, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox5.ResumeLayout(False)
        CType(TrackBar43, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar42, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar41, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar40, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar39, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar38, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar37, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar36, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar35, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar34, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar33, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar32, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar31, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar30, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar29, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar28, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar27, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar26, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar25, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar24, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar23, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar22, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar21, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar20, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar19, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar18, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar17, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar16, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar15, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar14, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar13, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar12, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar11, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar10, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar9, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar8, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar7, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar6, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar5, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar4, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar3, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar2, System.ComponentModel.ISupportInitialize).EndInit()
        CType(TrackBar1, System.ComponentModel.ISupportInitialize).EndInit()
        TabPage1.ResumeLayout(False)
        GroupBox4.ResumeLayout(False)
        GroupBox4.PerformLayout()
        CType(DGV4, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox3.ResumeLayout(False)
        GroupBox3.PerformLayout()
        CType(DGV3, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox2.ResumeLayout(False)
        GroupBox2.PerformLayout()
        CType(DGV2, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox1.ResumeLayout(False)
        CType(DGV1, System.ComponentModel.ISupportInitialize).EndInit()
        TabPage2.ResumeLayout(False)
        GroupBox16.ResumeLayout(False)
        CType(DGV32, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox14.ResumeLayout(False)
        CType(DGV31, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox10.ResumeLayout(False)
        GroupBox10.PerformLayout()
        CType(DGV21, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox9.ResumeLayout(False)
        CType(DGV22, System.ComponentModel.ISupportInitialize).EndInit()
        TabPage3.ResumeLayout(False)
        GroupBox20.ResumeLayout(False)
        CType(DGV51, System.ComponentModel.ISupportInitialize).EndInit()
        GroupBox19.ResumeLayout(False)
        GroupBox19.PerformLayout()
        GroupBox18.ResumeLayout(False)
        GroupBox21.ResumeLayout(False)
        CType(PB1, System.ComponentModel.ISupportInitialize).EndInit()
        TabPage4.ResumeLayout(False)
        GroupBox26.ResumeLayout(False)
        GroupBox25.ResumeLayout(False)
        GroupBox24.ResumeLayout(False)
        GroupBox23.ResumeLayout(False)
        CType(DGV, System.ComponentModel.ISupportInitialize).EndInit()
        ContextMenuStrip1.ResumeLayout(False)
        GroupBox22.ResumeLayout(False)
        GroupBox22.PerformLayout()
        GroupBox15.ResumeLayout(False)
        GroupBox15.PerformLayout()
        CType(DGV23, System.ComponentModel.ISupportInitialize).EndInit()
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

End Class
