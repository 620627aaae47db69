Partial Class Form1
    Inherits System.Windows.Forms.Form

#Region "Windows フォーム デザイナーで生成されたコード "

    <System.Diagnostics.DebuggerStepThrough()>
    Private Sub InitializeComponentPart3()
        Me.CheckBox39.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox39.BackgroundImage = Global.LOTO6.My.Resources.Resources.r039
        Me.CheckBox39.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CheckBox39.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox39.Checked = True
        Me.CheckBox39.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox39.Location = New System.Drawing.Point(366, 194)
        Me.CheckBox39.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox39.Name = "CheckBox39"
        Me.CheckBox39.Size = New System.Drawing.Size(40, 21)
        Me.CheckBox39.TabIndex = 247
        Me.CheckBox39.Text = " "
        Me.CheckBox39.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox39.UseVisualStyleBackColor = True
        '
        'Label39
        '
        Me.Label39.BackColor = System.Drawing.Color.White
        Me.Label39.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label39.Location = New System.Drawing.Point(365, 193)
        Me.Label39.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label39.Name = "Label39"
        Me.Label39.Size = New System.Drawing.Size(120, 23)
        Me.Label39.TabIndex = 248
        Me.Label39.Text = "±0"
        Me.Label39.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar38
        '
        Me.TrackBar38.AutoSize = False
        Me.TrackBar38.BackColor = System.Drawing.Color.White
        Me.TrackBar38.Location = New System.Drawing.Point(406, 172)
        Me.TrackBar38.Margin = New System.Windows.Forms.Padding(2)
        Me.TrackBar38.Maximum = 5
        Me.TrackBar38.Minimum = -5
        Me.TrackBar38.Name = "TrackBar38"
        Me.TrackBar38.Size = New System.Drawing.Size(60, 20)
        Me.TrackBar38.TabIndex = 243
        '
        'CheckBox38
        '
        Me.CheckBox38.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox38.BackgroundImage = Global.LOTO6.My.Resources.Resources.r038
        Me.CheckBox38.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CheckBox38.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox38.Checked = True
        Me.CheckBox38.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox38.Location = New System.Drawing.Point(366, 172)
        Me.CheckBox38.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox38.Name = "CheckBox38"
        Me.CheckBox38.Size = New System.Drawing.Size(40, 21)
        Me.CheckBox38.TabIndex = 244
        Me.CheckBox38.Text = " "
        Me.CheckBox38.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox38.UseVisualStyleBackColor = True
        '
        'Label38
        '
        Me.Label38.BackColor = System.Drawing.Color.White
        Me.Label38.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label38.Location = New System.Drawing.Point(365, 171)
        Me.Label38.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label38.Name = "Label38"
        Me.Label38.Size = New System.Drawing.Size(120, 23)
        Me.Label38.TabIndex = 245
        Me.Label38.Text = "±0"
        Me.Label38.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar37
        '
        Me.TrackBar37.AutoSize = False
        Me.TrackBar37.BackColor = System.Drawing.Color.White
        Me.TrackBar37.Location = New System.Drawing.Point(406, 150)
        Me.TrackBar37.Margin = New System.Windows.Forms.Padding(2)
        Me.TrackBar37.Maximum = 5
        Me.TrackBar37.Minimum = -5
        Me.TrackBar37.Name = "TrackBar37"
        Me.TrackBar37.Size = New System.Drawing.Size(60, 20)
        Me.TrackBar37.TabIndex = 240
        '
        'CheckBox37
        '
        Me.CheckBox37.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox37.BackgroundImage = Global.LOTO6.My.Resources.Resources.r037
        Me.CheckBox37.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CheckBox37.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox37.Checked = True
        Me.CheckBox37.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox37.Location = New System.Drawing.Point(366, 150)
        Me.CheckBox37.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox37.Name = "CheckBox37"
        Me.CheckBox37.Size = New System.Drawing.Size(40, 21)
        Me.CheckBox37.TabIndex = 241
        Me.CheckBox37.Text = " "
        Me.CheckBox37.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox37.UseVisualStyleBackColor = True
        '
        'Label37
        '
        Me.Label37.BackColor = System.Drawing.Color.White
        Me.Label37.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label37.Location = New System.Drawing.Point(365, 149)
        Me.Label37.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label37.Name = "Label37"
        Me.Label37.Size = New System.Drawing.Size(120, 23)
        Me.Label37.TabIndex = 242
        Me.Label37.Text = "±0"
        Me.Label37.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar36
        '
        Me.TrackBar36.AutoSize = False
        Me.TrackBar36.BackColor = System.Drawing.Color.White
        Me.TrackBar36.Location = New System.Drawing.Point(406, 128)
        Me.TrackBar36.Margin = New System.Windows.Forms.Padding(2)
        Me.TrackBar36.Maximum = 5
        Me.TrackBar36.Minimum = -5
        Me.TrackBar36.Name = "TrackBar36"
        Me.TrackBar36.Size = New System.Drawing.Size(60, 20)
        Me.TrackBar36.TabIndex = 237
        '
        'CheckBox36
        '
        Me.CheckBox36.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox36.BackgroundImage = Global.LOTO6.My.Resources.Resources.r036
        Me.CheckBox36.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CheckBox36.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox36.Checked = True
        Me.CheckBox36.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox36.Location = New System.Drawing.Point(366, 128)
        Me.CheckBox36.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox36.Name = "CheckBox36"
        Me.CheckBox36.Size = New System.Drawing.Size(40, 21)
        Me.CheckBox36.TabIndex = 238
        Me.CheckBox36.Text = " "
        Me.CheckBox36.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox36.UseVisualStyleBackColor = True
        '
        'Label36
        '
        Me.Label36.BackColor = System.Drawing.Color.White
        Me.Label36.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label36.Location = New System.Drawing.Point(365, 127)
        Me.Label36.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label36.Name = "Label36"
        Me.Label36.Size = New System.Drawing.Size(120, 23)
        Me.Label36.TabIndex = 239
        Me.Label36.Text = "±0"
        Me.Label36.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar35
        '
        Me.TrackBar35.AutoSize = False
        Me.TrackBar35.BackColor = System.Drawing.Color.White
        Me.TrackBar35.Location = New System.Drawing.Point(406, 106)
        Me.TrackBar35.Margin = New System.Windows.Forms.Padding(2)
        Me.TrackBar35.Maximum = 5
        Me.TrackBar35.Minimum = -5
        Me.TrackBar35.Name = "TrackBar35"
        Me.TrackBar35.Size = New System.Drawing.Size(60, 20)
        Me.TrackBar35.TabIndex = 234
        '
        'CheckBox35
        '
        Me.CheckBox35.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox35.BackgroundImage = Global.LOTO6.My.Resources.Resources.r035
        Me.CheckBox35.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CheckBox35.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox35.Checked = True
        Me.CheckBox35.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox35.Location = New System.Drawing.Point(366, 106)
        Me.CheckBox35.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox35.Name = "CheckBox35"
        Me.CheckBox35.Size = New System.Drawing.Size(40, 21)
        Me.CheckBox35.TabIndex = 235
        Me.CheckBox35.Text = " "
        Me.CheckBox35.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox35.UseVisualStyleBackColor = True
        '
        'Label35
        '
        Me.Label35.BackColor = System.Drawing.Color.White
        Me.Label35.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label35.Location = New System.Drawing.Point(365, 105)
        Me.Label35.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label35.Name = "Label35"
        Me.Label35.Size = New System.Drawing.Size(120, 23)
        Me.Label35.TabIndex = 236
        Me.Label35.Text = "±0"
        Me.Label35.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar34
        '
        Me.TrackBar34.AutoSize = False
        Me.TrackBar34.BackColor = System.Drawing.Color.White
        Me.TrackBar34.Location = New System.Drawing.Point(406, 84)
        Me.TrackBar34.Margin = New System.Windows.Forms.Padding(2)
        Me.TrackBar34.Maximum = 5
        Me.TrackBar34.Minimum = -5
        Me.TrackBar34.Name = "TrackBar34"
        Me.TrackBar34.Size = New System.Drawing.Size(60, 20)
        Me.TrackBar34.TabIndex = 231
        '
        'CheckBox34
        '
        Me.CheckBox34.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox34.BackgroundImage = Global.LOTO6.My.Resources.Resources.r034
        Me.CheckBox34.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CheckBox34.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox34.Checked = True
        Me.CheckBox34.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox34.Location = New System.Drawing.Point(366, 84)
        Me.CheckBox34.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox34.Name = "CheckBox34"
        Me.CheckBox34.Size = New System.Drawing.Size(40, 21)
        Me.CheckBox34.TabIndex = 232
        Me.CheckBox34.Text = " "
        Me.CheckBox34.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox34.UseVisualStyleBackColor = True
        '
        'Label34
        '
        Me.Label34.BackColor = System.Drawing.Color.White
        Me.Label34.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label34.Location = New System.Drawing.Point(365, 83)
        Me.Label34.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label34.Name = "Label34"
        Me.Label34.Size = New System.Drawing.Size(120, 23)
        Me.Label34.TabIndex = 233
        Me.Label34.Text = "±0"
        Me.Label34.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar33
        '
        Me.TrackBar33.AutoSize = False
        Me.TrackBar33.BackColor = System.Drawing.Color.White
        Me.TrackBar33.Location = New System.Drawing.Point(406, 62)
        Me.TrackBar33.Margin = New System.Windows.Forms.Padding(2)
        Me.TrackBar33.Maximum = 5
        Me.TrackBar33.Minimum = -5
        Me.TrackBar33.Name = "TrackBar33"
        Me.TrackBar33.Size = New System.Drawing.Size(60, 20)
        Me.TrackBar33.TabIndex = 228
        '
        'CheckBox33
        '
        Me.CheckBox33.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox33.BackgroundImage = Global.LOTO6.My.Resources.Resources.r033
        Me.CheckBox33.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CheckBox33.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox33.Checked = True
        Me.CheckBox33.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox33.Location = New System.Drawing.Point(366, 62)
        Me.CheckBox33.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox33.Name = "CheckBox33"
        Me.CheckBox33.Size = New System.Drawing.Size(40, 21)
        Me.CheckBox33.TabIndex = 229
        Me.CheckBox33.Text = " "
        Me.CheckBox33.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox33.UseVisualStyleBackColor = True
        '
        'Label33
        '
        Me.Label33.BackColor = System.Drawing.Color.White
        Me.Label33.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label33.Location = New System.Drawing.Point(365, 61)
        Me.Label33.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label33.Name = "Label33"
        Me.Label33.Size = New System.Drawing.Size(120, 23)
        Me.Label33.TabIndex = 230
        Me.Label33.Text = "±0"
        Me.Label33.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar32
        '
        Me.TrackBar32.AutoSize = False
        Me.TrackBar32.BackColor = System.Drawing.Color.White
        Me.TrackBar32.Location = New System.Drawing.Point(406, 40)
        Me.TrackBar32.Margin = New System.Windows.Forms.Padding(2)
        Me.TrackBar32.Maximum = 5
        Me.TrackBar32.Minimum = -5
        Me.TrackBar32.Name = "TrackBar32"
        Me.TrackBar32.Size = New System.Drawing.Size(60, 20)
        Me.TrackBar32.TabIndex = 225
        '
        'CheckBox32
        '
        Me.CheckBox32.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox32.BackgroundImage = Global.LOTO6.My.Resources.Resources.r032
        Me.CheckBox32.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CheckBox32.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox32.Checked = True
        Me.CheckBox32.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox32.Location = New System.Drawing.Point(366, 40)
        Me.CheckBox32.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox32.Name = "CheckBox32"
        Me.CheckBox32.Size = New System.Drawing.Size(40, 21)
        Me.CheckBox32.TabIndex = 226
        Me.CheckBox32.Text = " "
        Me.CheckBox32.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox32.UseVisualStyleBackColor = True
        '
        'Label32
        '
        Me.Label32.BackColor = System.Drawing.Color.White
        Me.Label32.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label32.Location = New System.Drawing.Point(365, 39)
        Me.Label32.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label32.Name = "Label32"
        Me.Label32.Size = New System.Drawing.Size(120, 23)
        Me.Label32.TabIndex = 227
        Me.Label32.Text = "±0"
        Me.Label32.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar31
        '
        Me.TrackBar31.AutoSize = False
        Me.TrackBar31.BackColor = System.Drawing.Color.White
        Me.TrackBar31.Location = New System.Drawing.Point(406, 18)
        Me.TrackBar31.Margin = New System.Windows.Forms.Padding(2)
        Me.TrackBar31.Maximum = 5
        Me.TrackBar31.Minimum = -5
        Me.TrackBar31.Name = "TrackBar31"
        Me.TrackBar31.Size = New System.Drawing.Size(60, 23)
        Me.TrackBar31.TabIndex = 222
        '
        'CheckBox31
        '
        Me.CheckBox31.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox31.BackgroundImage = Global.LOTO6.My.Resources.Resources.r031
        Me.CheckBox31.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CheckBox31.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox31.Checked = True
        Me.CheckBox31.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox31.Location = New System.Drawing.Point(366, 18)
        Me.CheckBox31.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox31.Name = "CheckBox31"
        Me.CheckBox31.Size = New System.Drawing.Size(40, 21)
        Me.CheckBox31.TabIndex = 223
        Me.CheckBox31.Text = " "
        Me.CheckBox31.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox31.UseVisualStyleBackColor = True
        '
        'Label31
        '
        Me.Label31.BackColor = System.Drawing.Color.White
        Me.Label31.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label31.Location = New System.Drawing.Point(365, 17)
        Me.Label31.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label31.Name = "Label31"
        Me.Label31.Size = New System.Drawing.Size(120, 23)
        Me.Label31.TabIndex = 224
        Me.Label31.Text = "±0"
        Me.Label31.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar30
        '
        Me.TrackBar30.AutoSize = False
        Me.TrackBar30.BackColor = System.Drawing.Color.White
        Me.TrackBar30.Location = New System.Drawing.Point(286, 216)
        Me.TrackBar30.Margin = New System.Windows.Forms.Padding(2)
        Me.TrackBar30.Maximum = 5
        Me.TrackBar30.Minimum = -5
        Me.TrackBar30.Name = "TrackBar30"
        Me.TrackBar30.Size = New System.Drawing.Size(60, 20)
        Me.TrackBar30.TabIndex = 219
        '
        'CheckBox30
        '
        Me.CheckBox30.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox30.BackgroundImage = Global.LOTO6.My.Resources.Resources.r030
        Me.CheckBox30.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CheckBox30.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox30.Checked = True
        Me.CheckBox30.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox30.Location = New System.Drawing.Point(246, 216)
        Me.CheckBox30.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox30.Name = "CheckBox30"
        Me.CheckBox30.Size = New System.Drawing.Size(40, 21)
        Me.CheckBox30.TabIndex = 220
        Me.CheckBox30.Text = " "
        Me.CheckBox30.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox30.UseVisualStyleBackColor = True
        '
        'Label30
        '
        Me.Label30.BackColor = System.Drawing.Color.White
        Me.Label30.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label30.Location = New System.Drawing.Point(245, 215)
        Me.Label30.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label30.Name = "Label30"
        Me.Label30.Size = New System.Drawing.Size(120, 23)
        Me.Label30.TabIndex = 221
        Me.Label30.Text = "±0"
        Me.Label30.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar29
        '
        Me.TrackBar29.AutoSize = False
        Me.TrackBar29.BackColor = System.Drawing.Color.White
        Me.TrackBar29.Location = New System.Drawing.Point(286, 194)
        Me.TrackBar29.Margin = New System.Windows.Forms.Padding(2)
        Me.TrackBar29.Maximum = 5
        Me.TrackBar29.Minimum = -5
        Me.TrackBar29.Name = "TrackBar29"
        Me.TrackBar29.Size = New System.Drawing.Size(60, 20)
        Me.TrackBar29.TabIndex = 216
        '
        'CheckBox29
        '
        Me.CheckBox29.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox29.BackgroundImage = Global.LOTO6.My.Resources.Resources.r029
        Me.CheckBox29.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CheckBox29.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox29.Checked = True
        Me.CheckBox29.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox29.Location = New System.Drawing.Point(246, 194)
        Me.CheckBox29.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox29.Name = "CheckBox29"
        Me.CheckBox29.Size = New System.Drawing.Size(40, 21)
        Me.CheckBox29.TabIndex = 217
        Me.CheckBox29.Text = " "
        Me.CheckBox29.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox29.UseVisualStyleBackColor = True
        '
        'Label29
        '
        Me.Label29.BackColor = System.Drawing.Color.White
        Me.Label29.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label29.Location = New System.Drawing.Point(245, 193)
        Me.Label29.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label29.Name = "Label29"
        Me.Label29.Size = New System.Drawing.Size(120, 23)
        Me.Label29.TabIndex = 218
        Me.Label29.Text = "±0"
        Me.Label29.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar28
        '
        Me.TrackBar28.AutoSize = False
        Me.TrackBar28.BackColor = System.Drawing.Color.White
        Me.TrackBar28.Location = New System.Drawing.Point(286, 172)
        Me.TrackBar28.Margin = New System.Windows.Forms.Padding(2)
        Me.TrackBar28.Maximum = 5
        Me.TrackBar28.Minimum = -5
        Me.TrackBar28.Name = "TrackBar28"
        Me.TrackBar28.Size = New System.Drawing.Size(60, 20)
        Me.TrackBar28.TabIndex = 213
        '
        'CheckBox28
        '
        Me.CheckBox28.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox28.BackgroundImage = Global.LOTO6.My.Resources.Resources.r028
        Me.CheckBox28.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CheckBox28.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox28.Checked = True
        Me.CheckBox28.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox28.Location = New System.Drawing.Point(246, 172)
        Me.CheckBox28.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox28.Name = "CheckBox28"
        Me.CheckBox28.Size = New System.Drawing.Size(40, 21)
        Me.CheckBox28.TabIndex = 214
        Me.CheckBox28.Text = " "
        Me.CheckBox28.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox28.UseVisualStyleBackColor = True
        '
        'Label28
        '
        Me.Label28.BackColor = System.Drawing.Color.White
        Me.Label28.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label28.Location = New System.Drawing.Point(245, 171)
        Me.Label28.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label28.Name = "Label28"
        Me.Label28.Size = New System.Drawing.Size(120, 23)
        Me.Label28.TabIndex = 215
        Me.Label28.Text = "±0"
        Me.Label28.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar27
        '
        Me.TrackBar27.AutoSize = False
        Me.TrackBar27.BackColor = System.Drawing.Color.White
        Me.TrackBar27.Location = New System.Drawing.Point(286, 150)
        Me.TrackBar27.Margin = New System.Windows.Forms.Padding(2)
        Me.TrackBar27.Maximum = 5
        Me.TrackBar27.Minimum = -5
        Me.TrackBar27.Name = "TrackBar27"
        Me.TrackBar27.Size = New System.Drawing.Size(60, 20)
        Me.TrackBar27.TabIndex = 210
        '
        'CheckBox27
        '
        Me.CheckBox27.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox27.BackgroundImage = Global.LOTO6.My.Resources.Resources.r027
        Me.CheckBox27.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CheckBox27.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox27.Checked = True
        Me.CheckBox27.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox27.Location = New System.Drawing.Point(246, 150)
        Me.CheckBox27.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox27.Name = "CheckBox27"
        Me.CheckBox27.Size = New System.Drawing.Size(40, 21)
        Me.CheckBox27.TabIndex = 211
        Me.CheckBox27.Text = " "
        Me.CheckBox27.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox27.UseVisualStyleBackColor = True
        '
        'Label27
        '
        Me.Label27.BackColor = System.Drawing.Color.White
        Me.Label27.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label27.Location = New System.Drawing.Point(245, 149)
        Me.Label27.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label27.Name = "Label27"
        Me.Label27.Size = New System.Drawing.Size(120, 23)
        Me.Label27.TabIndex = 212
        Me.Label27.Text = "±0"
        Me.Label27.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar26
        '
        Me.TrackBar26.AutoSize = False
        Me.TrackBar26.BackColor = System.Drawing.Color.White
        Me.TrackBar26.Location = New System.Drawing.Point(286, 128)
        Me.TrackBar26.Margin = New System.Windows.Forms.Padding(2)
        Me.TrackBar26.Maximum = 5
        Me.TrackBar26.Minimum = -5
        Me.TrackBar26.Name = "TrackBar26"
        Me.TrackBar26.Size = New System.Drawing.Size(60, 20)
        Me.TrackBar26.TabIndex = 207
        '
        'CheckBox26
        '
        Me.CheckBox26.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox26.BackgroundImage = Global.LOTO6.My.Resources.Resources.r026
        Me.CheckBox26.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CheckBox26.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox26.Checked = True
        Me.CheckBox26.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox26.Location = New System.Drawing.Point(246, 128)
        Me.CheckBox26.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox26.Name = "CheckBox26"
        Me.CheckBox26.Size = New System.Drawing.Size(40, 21)
        Me.CheckBox26.TabIndex = 208
        Me.CheckBox26.Text = " "
        Me.CheckBox26.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox26.UseVisualStyleBackColor = True
        '
        'Label26
        '
        Me.Label26.BackColor = System.Drawing.Color.White
        Me.Label26.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label26.Location = New System.Drawing.Point(245, 127)
        Me.Label26.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label26.Name = "Label26"
        Me.Label26.Size = New System.Drawing.Size(120, 23)
        Me.Label26.TabIndex = 209
        Me.Label26.Text = "±0"
        Me.Label26.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar25
        '
        Me.TrackBar25.AutoSize = False
        Me.TrackBar25.BackColor = System.Drawing.Color.White
        Me.TrackBar25.Location = New System.Drawing.Point(286, 106)
        Me.TrackBar25.Margin = New System.Windows.Forms.Padding(2)
        Me.TrackBar25.Maximum = 5
        Me.TrackBar25.Minimum = -5
        Me.TrackBar25.Name = "TrackBar25"
        Me.TrackBar25.Size = New System.Drawing.Size(60, 20)
        Me.TrackBar25.TabIndex = 204
        '
        'CheckBox25
        '
        Me.CheckBox25.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox25.BackgroundImage = Global.LOTO6.My.Resources.Resources.r025
        Me.CheckBox25.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CheckBox25.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox25.Checked = True
        Me.CheckBox25.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox25.Location = New System.Drawing.Point(246, 106)
        Me.CheckBox25.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox25.Name = "CheckBox25"
        Me.CheckBox25.Size = New System.Drawing.Size(40, 21)
        Me.CheckBox25.TabIndex = 205
        Me.CheckBox25.Text = " "
        Me.CheckBox25.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox25.UseVisualStyleBackColor = True
        '
        'Label25
        '
        Me.Label25.BackColor = System.Drawing.Color.White
        Me.Label25.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label25.Location = New System.Drawing.Point(245, 105)
        Me.Label25.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label25.Name = "Label25"
        Me.Label25.Size = New System.Drawing.Size(120, 23)
        Me.Label25.TabIndex = 206
        Me.Label25.Text = "±0"
        Me.Label25.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar24
        '
        Me.TrackBar24.AutoSize = False
        Me.TrackBar24.BackColor = System.Drawing.Color.White
        Me.TrackBar24.Location = New System.Drawing.Point(286, 84)
        Me.TrackBar24.Margin = New System.Windows.Forms.Padding(2)
        Me.TrackBar24.Maximum = 5
        Me.TrackBar24.Minimum = -5
        Me.TrackBar24.Name = "TrackBar24"
        Me.TrackBar24.Size = New System.Drawing.Size(60, 20)
        Me.TrackBar24.TabIndex = 201
        '
        'CheckBox24
        '
        Me.CheckBox24.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox24.BackgroundImage = Global.LOTO6.My.Resources.Resources.r024
        Me.CheckBox24.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CheckBox24.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox24.Checked = True
        Me.CheckBox24.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox24.Location = New System.Drawing.Point(246, 84)
        Me.CheckBox24.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox24.Name = "CheckBox24"
        Me.CheckBox24.Size = New System.Drawing.Size(40, 21)
        Me.CheckBox24.TabIndex = 202
        Me.CheckBox24.Text = " "
        Me.CheckBox24.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox24.UseVisualStyleBackColor = True
        '
        'Label24
        '
        Me.Label24.BackColor = System.Drawing.Color.White
        Me.Label24.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label24.Location = New System.Drawing.Point(245, 83)
        Me.Label24.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label24.Name = "Label24"
        Me.Label24.Size = New System.Drawing.Size(120, 23)
        Me.Label24.TabIndex = 203
        Me.Label24.Text = "±0"
        Me.Label24.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar23
        '
        Me.TrackBar23.AutoSize = False
        Me.TrackBar23.BackColor = System.Drawing.Color.White
        Me.TrackBar23.Location = New System.Drawing.Point(286, 62)
        Me.TrackBar23.Margin = New System.Windows.Forms.Padding(2)
        Me.TrackBar23.Maximum = 5
        Me.TrackBar23.Minimum = -5
        Me.TrackBar23.Name = "TrackBar23"
        Me.TrackBar23.Size = New System.Drawing.Size(60, 20)
        Me.TrackBar23.TabIndex = 198
        '
        'CheckBox23
        '
        Me.CheckBox23.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox23.BackgroundImage = Global.LOTO6.My.Resources.Resources.r023
        Me.CheckBox23.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CheckBox23.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox23.Checked = True
        Me.CheckBox23.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox23.Location = New System.Drawing.Point(246, 62)
        Me.CheckBox23.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox23.Name = "CheckBox23"
        Me.CheckBox23.Size = New System.Drawing.Size(40, 21)
        Me.CheckBox23.TabIndex = 199
        Me.CheckBox23.Text = " "
        Me.CheckBox23.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox23.UseVisualStyleBackColor = True
        '
        'Label23
        '
        Me.Label23.BackColor = System.Drawing.Color.White
        Me.Label23.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label23.Location = New System.Drawing.Point(245, 61)
        Me.Label23.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label23.Name = "Label23"
        Me.Label23.Size = New System.Drawing.Size(120, 23)
        Me.Label23.TabIndex = 200
        Me.Label23.Text = "±0"
        Me.Label23.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar22
        '
        Me.TrackBar22.AutoSize = False
        Me.TrackBar22.BackColor = System.Drawing.Color.White
        Me.TrackBar22.Location = New System.Drawing.Point(286, 40)
        Me.TrackBar22.Margin = New System.Windows.Forms.Padding(2)
        Me.TrackBar22.Maximum = 5
        Me.TrackBar22.Minimum = -5
        Me.TrackBar22.Name = "TrackBar22"
        Me.TrackBar22.Size = New System.Drawing.Size(60, 20)
        Me.TrackBar22.TabIndex = 195
        '
        'CheckBox22
        '
        Me.CheckBox22.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox22.BackgroundImage = Global.LOTO6.My.Resources.Resources.r022
        Me.CheckBox22.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CheckBox22.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox22.Checked = True
        Me.CheckBox22.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox22.Location = New System.Drawing.Point(246, 40)
        Me.CheckBox22.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox22.Name = "CheckBox22"
        Me.CheckBox22.Size = New System.Drawing.Size(40, 21)
        Me.CheckBox22.TabIndex = 196
        Me.CheckBox22.Text = " "
        Me.CheckBox22.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox22.UseVisualStyleBackColor = True
        '
        'Label22
        '
        Me.Label22.BackColor = System.Drawing.Color.White
        Me.Label22.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label22.Location = New System.Drawing.Point(245, 39)
        Me.Label22.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label22.Name = "Label22"
        Me.Label22.Size = New System.Drawing.Size(120, 23)
        Me.Label22.TabIndex = 197
        Me.Label22.Text = "±0"
        Me.Label22.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar21
        '
        Me.TrackBar21.AutoSize = False
        Me.TrackBar21.BackColor = System.Drawing.Color.White
        Me.TrackBar21.Location = New System.Drawing.Point(286, 18)
        Me.TrackBar21.Margin = New System.Windows.Forms.Padding(2)
        Me.TrackBar21.Maximum = 5
        Me.TrackBar21.Minimum = -5
        Me.TrackBar21.Name = "TrackBar21"
        Me.TrackBar21.Size = New System.Drawing.Size(60, 20)
        Me.TrackBar21.TabIndex = 192
        '
        'CheckBox21
        '
        Me.CheckBox21.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox21.BackgroundImage = Global.LOTO6.My.Resources.Resources.r021
        Me.CheckBox21.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CheckBox21.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox21.Checked = True
        Me.CheckBox21.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox21.Location = New System.Drawing.Point(246, 18)
        Me.CheckBox21.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox21.Name = "CheckBox21"
        Me.CheckBox21.Size = New System.Drawing.Size(40, 21)
        Me.CheckBox21.TabIndex = 193
        Me.CheckBox21.Text = " "
        Me.CheckBox21.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox21.UseVisualStyleBackColor = True
        '
        'Label21
        '
        Me.Label21.BackColor = System.Drawing.Color.White
        Me.Label21.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label21.Location = New System.Drawing.Point(245, 17)
        Me.Label21.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label21.Name = "Label21"
        Me.Label21.Size = New System.Drawing.Size(120, 23)
        Me.Label21.TabIndex = 194
        Me.Label21.Text = "±0"
        Me.Label21.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar20
        '
        Me.TrackBar20.AutoSize = False
        Me.TrackBar20.BackColor = System.Drawing.Color.White
        Me.TrackBar20.Location = New System.Drawing.Point(166, 216)
        Me.TrackBar20.Margin = New System.Windows.Forms.Padding(2)
        Me.TrackBar20.Maximum = 5
        Me.TrackBar20.Minimum = -5
        Me.TrackBar20.Name = "TrackBar20"
        Me.TrackBar20.Size = New System.Drawing.Size(60, 20)
        Me.TrackBar20.TabIndex = 189
        '
        'CheckBox20
        '
        Me.CheckBox20.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox20.BackgroundImage = Global.LOTO6.My.Resources.Resources.r020
        Me.CheckBox20.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CheckBox20.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox20.Checked = True
        Me.CheckBox20.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox20.Location = New System.Drawing.Point(126, 216)
        Me.CheckBox20.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox20.Name = "CheckBox20"
        Me.CheckBox20.Size = New System.Drawing.Size(40, 21)
        Me.CheckBox20.TabIndex = 190
        Me.CheckBox20.Text = " "
        Me.CheckBox20.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox20.UseVisualStyleBackColor = True
        '
        'Label20
        '
        Me.Label20.BackColor = System.Drawing.Color.White
        Me.Label20.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label20.Location = New System.Drawing.Point(125, 215)
        Me.Label20.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label20.Name = "Label20"
        Me.Label20.Size = New System.Drawing.Size(120, 23)
        Me.Label20.TabIndex = 191
        Me.Label20.Text = "±0"
        Me.Label20.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar19
        '
        Me.TrackBar19.AutoSize = False
        Me.TrackBar19.BackColor = System.Drawing.Color.White
        Me.TrackBar19.Location = New System.Drawing.Point(166, 194)
        Me.TrackBar19.Margin = New System.Windows.Forms.Padding(2)
        Me.TrackBar19.Maximum = 5
        Me.TrackBar19.Minimum = -5
        Me.TrackBar19.Name = "TrackBar19"
        Me.TrackBar19.Size = New System.Drawing.Size(60, 20)
        Me.TrackBar19.TabIndex = 186
        '
        'CheckBox19
        '
        Me.CheckBox19.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox19.BackgroundImage = Global.LOTO6.My.Resources.Resources.r019
        Me.CheckBox19.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CheckBox19.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox19.Checked = True
        Me.CheckBox19.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox19.Location = New System.Drawing.Point(126, 194)
        Me.CheckBox19.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox19.Name = "CheckBox19"
        Me.CheckBox19.Size = New System.Drawing.Size(40, 21)
        Me.CheckBox19.TabIndex = 187
        Me.CheckBox19.Text = " "
        Me.CheckBox19.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox19.UseVisualStyleBackColor = True
        '
        'Label19
        '
        Me.Label19.BackColor = System.Drawing.Color.White
        Me.Label19.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label19.Location = New System.Drawing.Point(125, 193)
        Me.Label19.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label19.Name = "Label19"
        Me.Label19.Size = New System.Drawing.Size(120, 23)
        Me.Label19.TabIndex = 188
        Me.Label19.Text = "±0"
        Me.Label19.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar18
        '
        Me.TrackBar18.AutoSize = False
        Me.TrackBar18.BackColor = System.Drawing.Color.White
        Me.TrackBar18.Location = New System.Drawing.Point(166, 172)
        Me.TrackBar18.Margin = New System.Windows.Forms.Padding(2)
        Me.TrackBar18.Maximum = 5
        Me.TrackBar18.Minimum = -5
        Me.TrackBar18.Name = "TrackBar18"
        Me.TrackBar18.Size = New System.Drawing.Size(60, 20)
        Me.TrackBar18.TabIndex = 183
        '
        'CheckBox18
        '
        Me.CheckBox18.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox18.BackgroundImage = Global.LOTO6.My.Resources.Resources.r018
        Me.CheckBox18.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CheckBox18.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox18.Checked = True
        Me.CheckBox18.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox18.Location = New System.Drawing.Point(126, 172)
        Me.CheckBox18.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox18.Name = "CheckBox18"
        Me.CheckBox18.Size = New System.Drawing.Size(40, 21)
        Me.CheckBox18.TabIndex = 184
        Me.CheckBox18.Text = " "
        Me.CheckBox18.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox18.UseVisualStyleBackColor = True
        '
        'Label18
        '
        Me.Label18.BackColor = System.Drawing.Color.White
        Me.Label18.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label18.Location = New System.Drawing.Point(125, 171)
        Me.Label18.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label18.Name = "Label18"
        Me.Label18.Size = New System.Drawing.Size(120, 23)
        Me.Label18.TabIndex = 185
        Me.Label18.Text = "±0"
        Me.Label18.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar17
        '
        Me.TrackBar17.AutoSize = False
        Me.TrackBar17.BackColor = System.Drawing.Color.White
        Me.TrackBar17.Location = New System.Drawing.Point(166, 150)
        Me.TrackBar17.Margin = New System.Windows.Forms.Padding(2)
        Me.TrackBar17.Maximum = 5
        Me.TrackBar17.Minimum = -5
        Me.TrackBar17.Name = "TrackBar17"
        Me.TrackBar17.Size = New System.Drawing.Size(60, 20)
        Me.TrackBar17.TabIndex = 180
        '
        'CheckBox17
        '
        Me.CheckBox17.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox17.BackgroundImage = Global.LOTO6.My.Resources.Resources.r017
        Me.CheckBox17.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CheckBox17.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox17.Checked = True
        Me.CheckBox17.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox17.Location = New System.Drawing.Point(126, 150)
        Me.CheckBox17.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox17.Name = "CheckBox17"
        Me.CheckBox17.Size = New System.Drawing.Size(40, 21)
        Me.CheckBox17.TabIndex = 181
        Me.CheckBox17.Text = " "
        Me.CheckBox17.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox17.UseVisualStyleBackColor = True
        '
        'Label17
        '
        Me.Label17.BackColor = System.Drawing.Color.White
        Me.Label17.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label17.Location = New System.Drawing.Point(125, 149)
        Me.Label17.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label17.Name = "Label17"
        Me.Label17.Size = New System.Drawing.Size(120, 23)
        Me.Label17.TabIndex = 182
        Me.Label17.Text = "±0"
        Me.Label17.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar16
        '
        Me.TrackBar16.AutoSize = False
        Me.TrackBar16.BackColor = System.Drawing.Color.White
        Me.TrackBar16.Location = New System.Drawing.Point(166, 128)
        Me.TrackBar16.Margin = New System.Windows.Forms.Padding(2)
        Me.TrackBar16.Maximum = 5
        Me.TrackBar16.Minimum = -5
        Me.TrackBar16.Name = "TrackBar16"
        Me.TrackBar16.Size = New System.Drawing.Size(60, 20)
        Me.TrackBar16.TabIndex = 177
        '
        'CheckBox16
        '
        Me.CheckBox16.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox16.BackgroundImage = Global.LOTO6.My.Resources.Resources.r016
        Me.CheckBox16.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CheckBox16.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox16.Checked = True
        Me.CheckBox16.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox16.Location = New System.Drawing.Point(126, 128)
        Me.CheckBox16.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox16.Name = "CheckBox16"
        Me.CheckBox16.Size = New System.Drawing.Size(40, 21)
        Me.CheckBox16.TabIndex = 178
        Me.CheckBox16.Text = " "
        Me.CheckBox16.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox16.UseVisualStyleBackColor = True
        '
        'Label16
        '
        Me.Label16.BackColor = System.Drawing.Color.White
        Me.Label16.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label16.Location = New System.Drawing.Point(125, 127)
        Me.Label16.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label16.Name = "Label16"
        Me.Label16.Size = New System.Drawing.Size(120, 23)
        Me.Label16.TabIndex = 179
        Me.Label16.Text = "±0"
        Me.Label16.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar15
        '
        Me.TrackBar15.AutoSize = False
        Me.TrackBar15.BackColor = System.Drawing.Color.White
        Me.TrackBar15.Location = New System.Drawing.Point(166, 106)
        Me.TrackBar15.Margin = New System.Windows.Forms.Padding(2)
        Me.TrackBar15.Maximum = 5
        Me.TrackBar15.Minimum = -5
        Me.TrackBar15.Name = "TrackBar15"
        Me.TrackBar15.Size = New System.Drawing.Size(60, 20)
        Me.TrackBar15.TabIndex = 174
        '
        'CheckBox15
        '
        Me.CheckBox15.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox15.BackgroundImage = Global.LOTO6.My.Resources.Resources.r015
        Me.CheckBox15.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CheckBox15.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox15.Checked = True
        Me.CheckBox15.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox15.Location = New System.Drawing.Point(126, 106)
        Me.CheckBox15.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox15.Name = "CheckBox15"
        Me.CheckBox15.Size = New System.Drawing.Size(40, 21)
        Me.CheckBox15.TabIndex = 175
        Me.CheckBox15.Text = " "
        Me.CheckBox15.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox15.UseVisualStyleBackColor = True
        '
        'Label15
        '
        Me.Label15.BackColor = System.Drawing.Color.White
        Me.Label15.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label15.Location = New System.Drawing.Point(125, 105)
        Me.Label15.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label15.Name = "Label15"
        Me.Label15.Size = New System.Drawing.Size(120, 23)
        Me.Label15.TabIndex = 176
        Me.Label15.Text = "±0"
        Me.Label15.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar14
        '
        Me.TrackBar14.AutoSize = False
        Me.TrackBar14.BackColor = System.Drawing.Color.White
        Me.TrackBar14.Location = New System.Drawing.Point(166, 84)
        Me.TrackBar14.Margin = New System.Windows.Forms.Padding(2)
        Me.TrackBar14.Maximum = 5
        Me.TrackBar14.Minimum = -5
        Me.TrackBar14.Name = "TrackBar14"
        Me.TrackBar14.Size = New System.Drawing.Size(60, 20)
        Me.TrackBar14.TabIndex = 171
        '
        'CheckBox14
        '
        Me.CheckBox14.Appearance = System.Windows.Forms.Appearance.Button
        Me.CheckBox14.BackgroundImage = Global.LOTO6.My.Resources.Resources.r014
        Me.CheckBox14.BackgroundImageLayout = System.Windows.Forms.ImageLayout.Stretch
        Me.CheckBox14.CheckAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox14.Checked = True
        Me.CheckBox14.CheckState = System.Windows.Forms.CheckState.Checked
        Me.CheckBox14.Location = New System.Drawing.Point(126, 84)
        Me.CheckBox14.Margin = New System.Windows.Forms.Padding(2)
        Me.CheckBox14.Name = "CheckBox14"
        Me.CheckBox14.Size = New System.Drawing.Size(40, 21)
        Me.CheckBox14.TabIndex = 172
        Me.CheckBox14.Text = " "
        Me.CheckBox14.TextAlign = System.Drawing.ContentAlignment.MiddleCenter
        Me.CheckBox14.UseVisualStyleBackColor = True
        '
        'Label14
        '
        Me.Label14.BackColor = System.Drawing.Color.White
        Me.Label14.BorderStyle = System.Windows.Forms.BorderStyle.FixedSingle
        Me.Label14.Location = New System.Drawing.Point(125, 83)
        Me.Label14.Margin = New System.Windows.Forms.Padding(2, 0, 2, 0)
        Me.Label14.Name = "Label14"
        Me.Label14.Size = New System.Drawing.Size(120, 23)
        Me.Label14.TabIndex = 173
        Me.Label14.Text = "±0"
        Me.Label14.TextAlign = System.Drawing.ContentAlignment.MiddleRight
        '
        'TrackBar13
        '
        Me.TrackBar13.AutoSize = False
        Me.TrackBar13.BackColor = System.Drawing.Color.White
        Me.TrackBar13.Location = New System.Drawing.Point(166, 62)
    End Sub

#End Region

End Class
