<Global.Microsoft.VisualBasic.CompilerServices.DesignerGenerated()> _
Partial Class チェックツール
    Inherits System.Windows.Forms.Form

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

    Private components As System.ComponentModel.IContainer

    <System.Diagnostics.DebuggerStepThrough()> _
    Private Sub InitializeComponent()
        Me.OFD1 = New System.Windows.Forms.OpenFileDialog
        Me.SFD1 = New System.Windows.Forms.SaveFileDialog
        Me.ListBox1 = New System.Windows.Forms.ListBox
        Me.ListBox2 = New System.Windows.Forms.ListBox
        Me.TextBox1 = New System.Windows.Forms.TextBox
        Me.TextBox5 = New System.Windows.Forms.TextBox
        Me.SuspendLayout()
        Me.OFD1.Filter = "テキストファイル|*.txt"
        Me.SFD1.Filter = "テキストファイル|*.txt"
        '
        'ListBox1 holds the loaded predictions, ListBox2 the lines that pass the group filter.
        '
        Me.ListBox1.Location = New System.Drawing.Point(8, 40)
        Me.ListBox1.Name = "ListBox1"
        Me.ListBox1.Size = New System.Drawing.Size(140, 376)
        Me.ListBox2.Location = New System.Drawing.Point(156, 40)
        Me.ListBox2.Name = "ListBox2"
        Me.ListBox2.Size = New System.Drawing.Size(190, 376)
        '
        'Buttons
        '
        Me.Button1 = NewButton("Button1", "開く", 8, 8)
        Me.Button2 = NewButton("Button2", "追加", 88, 8)
        Me.Button3 = NewButton("Button3", "消去", 168, 8)
        Me.Button5 = NewButton("Button5", "保存", 248, 8)
        Me.Button4 = NewButton("Button4", "グループ抽出", 356, 268)
        Me.Button6 = NewButton("Button6", "類似出力", 356, 300)
        Me.Button8 = NewButton("Button8", "最新データ出力", 436, 300)
        Me.Button9 = NewButton("Button9", "次出率順位", 356, 332)
        Me.Button11 = NewButton("Button11", "次出データ出力", 436, 332)
        Me.Button12 = NewButton("Button12", "1等順位", 516, 332)
        '
        'ComboBox1 to ComboBox43: the group (A, B or none) of each number
        '
        Me.ComboBox1 = NewGroupChoice(1) : Me.ComboBox2 = NewGroupChoice(2) : Me.ComboBox3 = NewGroupChoice(3) : Me.ComboBox4 = NewGroupChoice(4)
        Me.ComboBox5 = NewGroupChoice(5) : Me.ComboBox6 = NewGroupChoice(6) : Me.ComboBox7 = NewGroupChoice(7) : Me.ComboBox8 = NewGroupChoice(8)
        Me.ComboBox9 = NewGroupChoice(9) : Me.ComboBox10 = NewGroupChoice(10) : Me.ComboBox11 = NewGroupChoice(11) : Me.ComboBox12 = NewGroupChoice(12)
        Me.ComboBox13 = NewGroupChoice(13) : Me.ComboBox14 = NewGroupChoice(14) : Me.ComboBox15 = NewGroupChoice(15) : Me.ComboBox16 = NewGroupChoice(16)
        Me.ComboBox17 = NewGroupChoice(17) : Me.ComboBox18 = NewGroupChoice(18) : Me.ComboBox19 = NewGroupChoice(19) : Me.ComboBox20 = NewGroupChoice(20)
        Me.ComboBox21 = NewGroupChoice(21) : Me.ComboBox22 = NewGroupChoice(22) : Me.ComboBox23 = NewGroupChoice(23) : Me.ComboBox24 = NewGroupChoice(24)
        Me.ComboBox25 = NewGroupChoice(25) : Me.ComboBox26 = NewGroupChoice(26) : Me.ComboBox27 = NewGroupChoice(27) : Me.ComboBox28 = NewGroupChoice(28)
        Me.ComboBox29 = NewGroupChoice(29) : Me.ComboBox30 = NewGroupChoice(30) : Me.ComboBox31 = NewGroupChoice(31) : Me.ComboBox32 = NewGroupChoice(32)
        Me.ComboBox33 = NewGroupChoice(33) : Me.ComboBox34 = NewGroupChoice(34) : Me.ComboBox35 = NewGroupChoice(35) : Me.ComboBox36 = NewGroupChoice(36)
        Me.ComboBox37 = NewGroupChoice(37) : Me.ComboBox38 = NewGroupChoice(38) : Me.ComboBox39 = NewGroupChoice(39) : Me.ComboBox40 = NewGroupChoice(40)
        Me.ComboBox41 = NewGroupChoice(41) : Me.ComboBox42 = NewGroupChoice(42) : Me.ComboBox43 = NewGroupChoice(43)
        '
        'ComboBox44 and ComboBox45: how many numbers of group A and of group B a line must hold
        '
        Me.ComboBox44 = NewCountBox("ComboBox44", "A", 356)
        Me.ComboBox45 = NewCountBox("ComboBox45", "B", 476)
        '
        'TextBox1 and TextBox5: the ten numbers most and least likely to follow the latest draw
        '
        Me.TextBox1.Location = New System.Drawing.Point(356, 364)
        Me.TextBox1.Name = "TextBox1"
        Me.TextBox1.Size = New System.Drawing.Size(240, 19)
        Me.TextBox5.Location = New System.Drawing.Point(356, 392)
        Me.TextBox5.Name = "TextBox5"
        Me.TextBox5.Size = New System.Drawing.Size(240, 19)
        '
        'チェックツール
        '
        Me.ClientSize = New System.Drawing.Size(680, 424)
        Me.Controls.Add(Me.ListBox1)
        Me.Controls.Add(Me.ListBox2)
        Me.Controls.Add(Me.TextBox1)
        Me.Controls.Add(Me.TextBox5)
        Me.FormBorderStyle = System.Windows.Forms.FormBorderStyle.FixedSingle
        Me.MaximizeBox = False
        Me.Name = "チェックツール"
        Me.StartPosition = System.Windows.Forms.FormStartPosition.CenterScreen
        Me.Text = "チェックツール"
        Me.ResumeLayout(False)
        Me.PerformLayout()

    End Sub

    Private Function NewButton(ByVal name As String, ByVal text As String, ByVal x As Integer, ByVal y As Integer) As System.Windows.Forms.Button
        NewButton = New System.Windows.Forms.Button
        NewButton.Location = New System.Drawing.Point(x, y)
        NewButton.Name = name
        NewButton.Size = New System.Drawing.Size(76, 24)
        NewButton.Text = text
        Me.Controls.Add(NewButton)
    End Function

    ' Eight numbers a row, each with its label.
    Private Function NewGroupChoice(ByVal n As Integer) As System.Windows.Forms.ComboBox
        Dim x As Integer = 356 + ((n - 1) Mod 8) * 40
        Dim y As Integer = 8 + ((n - 1) \ 8) * 40
        Dim lbl As New System.Windows.Forms.Label
        lbl.Location = New System.Drawing.Point(x, y)
        lbl.Size = New System.Drawing.Size(38, 14)
        lbl.Text = n.ToString("00")
        Me.Controls.Add(lbl)
        NewGroupChoice = New System.Windows.Forms.ComboBox
        NewGroupChoice.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        NewGroupChoice.Items.AddRange(New Object() {"A", "B", "－"})
        NewGroupChoice.Location = New System.Drawing.Point(x, y + 14)
        NewGroupChoice.Name = "ComboBox" & n
        NewGroupChoice.Size = New System.Drawing.Size(38, 20)
        Me.Controls.Add(NewGroupChoice)
    End Function

    Private Function NewCountBox(ByVal name As String, ByVal group As String, ByVal x As Integer) As System.Windows.Forms.ComboBox
        Dim lbl As New System.Windows.Forms.Label
        lbl.Location = New System.Drawing.Point(x, 247)
        lbl.Size = New System.Drawing.Size(60, 14)
        lbl.Text = group & "の個数"
        Me.Controls.Add(lbl)
        NewCountBox = New System.Windows.Forms.ComboBox
        NewCountBox.DropDownStyle = System.Windows.Forms.ComboBoxStyle.DropDownList
        NewCountBox.Items.AddRange(New Object() {"0", "1", "2", "3", "4", "5", "6"})
        NewCountBox.Location = New System.Drawing.Point(x + 60, 244)
        NewCountBox.Name = name
        NewCountBox.Size = New System.Drawing.Size(40, 20)
        Me.Controls.Add(NewCountBox)
    End Function

    Friend WithEvents Button1 As System.Windows.Forms.Button
    Friend WithEvents Button2 As System.Windows.Forms.Button
    Friend WithEvents Button3 As System.Windows.Forms.Button
    Friend WithEvents Button4 As System.Windows.Forms.Button
    Friend WithEvents Button5 As System.Windows.Forms.Button
    Friend WithEvents Button6 As System.Windows.Forms.Button
    Friend WithEvents Button8 As System.Windows.Forms.Button
End Class
