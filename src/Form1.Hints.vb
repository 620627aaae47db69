Imports System.Net.NetworkInformation
Imports System.IO
Imports System.Text

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

#Region "マウスオーバーヘルプ"
    ''' <summary>
    ''' CheckBox13 to CheckBox48 all show the same hint: click to change, red means use, blue means
    ''' don't use. Changing the wording means changing every one of these handlers.
    ''' </summary>
    Private Sub CheckBox13_MouseMove(sender As Object, e As MouseEventArgs) Handles CheckBox13.MouseMove
        ' MouseMove fires again on every pointer movement, so the same text is assigned many
        ' times. The hint stays after the pointer leaves, until another handler replaces it.
        Me.SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox14_MouseMove(sender As Object, e As MouseEventArgs) Handles CheckBox14.MouseMove
        Me.SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox15_MouseMove(sender As Object, e As MouseEventArgs) Handles CheckBox15.MouseMove
        Me.SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox16_MouseMove(sender As Object, e As MouseEventArgs) Handles CheckBox16.MouseMove
        Me.SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox17_MouseMove(sender As Object, e As MouseEventArgs) Handles CheckBox17.MouseMove
        Me.SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox18_MouseMove(sender As Object, e As MouseEventArgs) Handles CheckBox18.MouseMove
        Me.SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox19_MouseMove(sender As Object, e As MouseEventArgs) Handles CheckBox19.MouseMove
        Me.SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox20_MouseMove(sender As Object, e As MouseEventArgs) Handles CheckBox20.MouseMove
        Me.SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox21_MouseMove(sender As Object, e As MouseEventArgs) Handles CheckBox21.MouseMove
        Me.SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox22_MouseMove(sender As Object, e As MouseEventArgs) Handles CheckBox22.MouseMove
        Me.SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox23_MouseMove(sender As Object, e As MouseEventArgs) Handles CheckBox23.MouseMove
        Me.SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox24_MouseMove(sender As Object, e As MouseEventArgs) Handles CheckBox24.MouseMove
        Me.SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox25_MouseMove(sender As Object, e As MouseEventArgs) Handles CheckBox25.MouseMove
        Me.SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox26_MouseMove(sender As Object, e As MouseEventArgs) Handles CheckBox26.MouseMove
        Me.SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox27_MouseMove(sender As Object, e As MouseEventArgs) Handles CheckBox27.MouseMove
        Me.SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox28_MouseMove(sender As Object, e As MouseEventArgs) Handles CheckBox28.MouseMove
        Me.SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox29_MouseMove(sender As Object, e As MouseEventArgs) Handles CheckBox29.MouseMove
        Me.SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox30_MouseMove(sender As Object, e As MouseEventArgs) Handles CheckBox30.MouseMove
        Me.SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox31_MouseMove(sender As Object, e As MouseEventArgs) Handles CheckBox31.MouseMove
        Me.SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox32_MouseMove(sender As Object, e As MouseEventArgs) Handles CheckBox32.MouseMove
        Me.SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox33_MouseMove(sender As Object, e As MouseEventArgs) Handles CheckBox33.MouseMove
        Me.SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox34_MouseMove(sender As Object, e As MouseEventArgs) Handles CheckBox34.MouseMove
        Me.SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox35_MouseMove(sender As Object, e As MouseEventArgs) Handles CheckBox35.MouseMove
        Me.SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox36_MouseMove(sender As Object, e As MouseEventArgs) Handles CheckBox36.MouseMove
        Me.SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox37_MouseMove(sender As Object, e As MouseEventArgs) Handles CheckBox37.MouseMove
        Me.SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox38_MouseMove(sender As Object, e As MouseEventArgs) Handles CheckBox38.MouseMove
        Me.SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox39_MouseMove(sender As Object, e As MouseEventArgs) Handles CheckBox39.MouseMove
        Me.SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox40_MouseMove(sender As Object, e As MouseEventArgs) Handles CheckBox40.MouseMove
        Me.SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox41_MouseMove(sender As Object, e As MouseEventArgs) Handles CheckBox41.MouseMove
        Me.SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox42_MouseMove(sender As Object, e As MouseEventArgs) Handles CheckBox42.MouseMove
        Me.SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox43_MouseMove(sender As Object, e As MouseEventArgs) Handles CheckBox43.MouseMove
        Me.SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox44_MouseMove(sender As Object, e As MouseEventArgs) Handles CheckBox44.MouseMove
        Me.SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox45_MouseMove(sender As Object, e As MouseEventArgs) Handles CheckBox45.MouseMove
        Me.SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox46_MouseMove(sender As Object, e As MouseEventArgs) Handles CheckBox46.MouseMove
        Me.SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox47_MouseMove(sender As Object, e As MouseEventArgs) Handles CheckBox47.MouseMove
        Me.SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox48_MouseMove(sender As Object, e As MouseEventArgs) Handles CheckBox48.MouseMove
        Me.SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    ''' <summary>
    ''' TrackBar1 to TrackBar48 share this priority hint. These handlers take EventArgs instead of
    ''' MouseEventArgs, which VB's relaxed delegate binding accepts, so the pointer position is not
    ''' available through e without a cast.
    ''' </summary>
    Private Sub TrackBar1_MouseMove(sender As Object, e As EventArgs) Handles TrackBar1.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar2_MouseMove(sender As Object, e As EventArgs) Handles TrackBar2.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar3_MouseMove(sender As Object, e As EventArgs) Handles TrackBar3.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar4_MouseMove(sender As Object, e As EventArgs) Handles TrackBar4.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar5_MouseMove(sender As Object, e As EventArgs) Handles TrackBar5.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar6_MouseMove(sender As Object, e As EventArgs) Handles TrackBar6.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar7_MouseMove(sender As Object, e As EventArgs) Handles TrackBar7.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar8_MouseMove(sender As Object, e As EventArgs) Handles TrackBar8.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar9_MouseMove(sender As Object, e As EventArgs) Handles TrackBar9.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar10_MouseMove(sender As Object, e As EventArgs) Handles TrackBar10.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar11_MouseMove(sender As Object, e As EventArgs) Handles TrackBar11.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar12_MouseMove(sender As Object, e As EventArgs) Handles TrackBar12.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar13_MouseMove(sender As Object, e As EventArgs) Handles TrackBar13.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar14_MouseMove(sender As Object, e As EventArgs) Handles TrackBar14.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar15_MouseMove(sender As Object, e As EventArgs) Handles TrackBar15.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar16_MouseMove(sender As Object, e As EventArgs) Handles TrackBar16.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar17_MouseMove(sender As Object, e As EventArgs) Handles TrackBar17.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar18_MouseMove(sender As Object, e As EventArgs) Handles TrackBar18.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar19_MouseMove(sender As Object, e As EventArgs) Handles TrackBar19.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar20_MouseMove(sender As Object, e As EventArgs) Handles TrackBar20.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar21_MouseMove(sender As Object, e As EventArgs) Handles TrackBar21.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar22_MouseMove(sender As Object, e As EventArgs) Handles TrackBar22.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar23_MouseMove(sender As Object, e As EventArgs) Handles TrackBar23.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar24_MouseMove(sender As Object, e As EventArgs) Handles TrackBar24.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar25_MouseMove(sender As Object, e As EventArgs) Handles TrackBar25.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar26_MouseMove(sender As Object, e As EventArgs) Handles TrackBar26.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar27_MouseMove(sender As Object, e As EventArgs) Handles TrackBar27.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar28_MouseMove(sender As Object, e As EventArgs) Handles TrackBar28.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar29_MouseMove(sender As Object, e As EventArgs) Handles TrackBar29.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar30_MouseMove(sender As Object, e As EventArgs) Handles TrackBar30.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar31_MouseMove(sender As Object, e As EventArgs) Handles TrackBar31.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar32_MouseMove(sender As Object, e As EventArgs) Handles TrackBar32.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar33_MouseMove(sender As Object, e As EventArgs) Handles TrackBar33.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar34_MouseMove(sender As Object, e As EventArgs) Handles TrackBar34.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar35_MouseMove(sender As Object, e As EventArgs) Handles TrackBar35.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar36_MouseMove(sender As Object, e As EventArgs) Handles TrackBar36.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar37_MouseMove(sender As Object, e As EventArgs) Handles TrackBar37.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar38_MouseMove(sender As Object, e As EventArgs) Handles TrackBar38.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar39_MouseMove(sender As Object, e As EventArgs) Handles TrackBar39.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar40_MouseMove(sender As Object, e As EventArgs) Handles TrackBar40.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar41_MouseMove(sender As Object, e As EventArgs) Handles TrackBar41.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar42_MouseMove(sender As Object, e As EventArgs) Handles TrackBar42.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar43_MouseMove(sender As Object, e As EventArgs) Handles TrackBar43.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar44_MouseMove(sender As Object, e As EventArgs) Handles TrackBar44.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar45_MouseMove(sender As Object, e As EventArgs) Handles TrackBar45.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar46_MouseMove(sender As Object, e As EventArgs) Handles TrackBar46.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar47_MouseMove(sender As Object, e As EventArgs) Handles TrackBar47.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    Private Sub TrackBar48_MouseMove(sender As Object, e As EventArgs) Handles TrackBar48.MouseMove
        Me.SSL1.Text = "バーをスライドさせ優先度を調整します。"
    End Sub

    ''' <summary>
    ''' An empty string clears the status label, so moving onto Labe1 removes a hint left by a
    ''' nearby control.
    ''' </summary>
    Private Sub Labe1_MouseMove(sender As Object, e As MouseEventArgs) Handles Labe1.MouseMove
        Me.SSL1.Text = ""
    End Sub

    ''' <summary>
    ''' The hint describes Panel2 as the place to set which combinations the prediction excludes.
    ''' </summary>
    Private Sub Panel2_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel2.MouseMove
        Me.SSL1.Text = "予想する組合せから排除する組合せ方法を設定します。"
    End Sub

    ''' <summary>
    ''' Clears the hint when the pointer is over the tab page itself and not one of its controls.
    ''' </summary>
    Private Sub TabPage0_MouseMove(sender As Object, e As EventArgs) Handles TabPage0.MouseMove
        Me.SSL1.Text = ""
    End Sub

    ''' <summary>
    ''' Panel4 clears the hint, so moving from a control onto the panel's empty area removes the old
    ''' text.
    ''' </summary>
    Private Sub Panel4_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel4.MouseMove
        Me.SSL1.Text = ""
    End Sub

    ''' <summary>
    ''' This runs on Paint, not on MouseMove, so the text is set whenever Panel3 is redrawn, whether
    ''' or not the pointer is over it. At that moment it can replace another control's hint.
    ''' </summary>
    Private Sub Panel3_Paint(sender As Object, e As PaintEventArgs) Handles Panel3.Paint
        Me.SSL1.Text = "優先度を一遍に変更します。"
    End Sub

    ''' <summary>
    ''' The hint describes Panel5 as setting how many combinations are predicted.
    ''' </summary>
    Private Sub Panel5_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel5.MouseMove
        Me.SSL1.Text = "予想する組合せの数を決定します。"
    End Sub

    ''' <summary>
    ''' The hint describes ComboBox11 as choosing the prediction method.
    ''' </summary>
    Private Sub ComboBox11_MouseMove(sender As Object, e As MouseEventArgs) Handles ComboBox11.MouseMove
        Me.SSL1.Text = "予想方式を選択します。"
    End Sub

    ''' <summary>
    ''' Button4's Enabled state is set by endl and by the data download.
    ''' </summary>
    Private Sub Button4_MouseMove(sender As Object, e As MouseEventArgs) Handles Button4.MouseMove
        Me.SSL1.Text = "予想組合せの出力を開始します。"
    End Sub

    ''' <summary>
    ''' Button7 saves the predicted combinations, and Button6 clears them.
    ''' </summary>
    Private Sub Button7_MouseMove(sender As Object, e As MouseEventArgs) Handles Button7.MouseMove
        Me.SSL1.Text = "予想した組合せを保存します。"
    End Sub

    Private Sub Button6_MouseMove(sender As Object, e As MouseEventArgs) Handles Button6.MouseMove
        Me.SSL1.Text = "予想した組合せを消去します"
    End Sub

    ''' <summary>
    ''' ListBox1 shows the predicted combinations. The check in Button16_Click works on ListBox2
    ''' instead.
    ''' </summary>
    Private Sub ListBox1_MouseMove(sender As Object, e As MouseEventArgs) Handles ListBox1.MouseMove
        Me.SSL1.Text = "予想組合せの結果を表示します。"
    End Sub

    ''' <summary>
    ''' Clicking a tab clears whatever hint the last control left behind.
    ''' </summary>
    Private Sub TabControl1_MouseClick(sender As Object, e As MouseEventArgs) Handles TabControl1.MouseClick
        Me.SSL1.Text = ""
    End Sub

    ''' <summary>
    ''' Button15 loads saved predictions as a new list, Button13 adds them to the current list, and
    ''' Button14 clears the loaded list.
    ''' </summary>
    Private Sub Button15_MouseMove(sender As Object, e As MouseEventArgs) Handles Button15.MouseMove
        Me.SSL1.Text = "保存した予想結果を新規に読込みます。"
    End Sub

    Private Sub Button13_MouseMove(sender As Object, e As MouseEventArgs) Handles Button13.MouseMove
        Me.SSL1.Text = "保存した予想結果を読込み追加します。"
    End Sub

    Private Sub Button14_MouseMove(sender As Object, e As MouseEventArgs) Handles Button14.MouseMove
        Me.SSL1.Text = "読み込み一覧を消去します。"
    End Sub

    ''' <summary>
    ''' Button11 writes the winning entries that Button16_Click tagged; Button11_Click shows the
    ''' file layout.
    ''' </summary>
    Private Sub Button11_MouseMove(sender As Object, e As MouseEventArgs) Handles Button11.MouseMove
        Me.SSL1.Text = "当選した組合せの詳細を保存します。"
    End Sub

    ''' <summary>
    ''' Button16 runs the check, and it becomes enabled once ComboBox18 has a selection.
    ''' </summary>
    Private Sub Button16_MouseMove(sender As Object, e As MouseEventArgs) Handles Button16.MouseMove
        Me.SSL1.Text = "予想組合せの抽選結果を表示します。"
    End Sub

    ''' <summary>
    ''' Panel6 clears the hint in the same way as Panel4.
    ''' </summary>
    Private Sub Panel6_MouseMove(sender As Object, e As MouseEventArgs) Handles Panel6.MouseMove
        Me.SSL1.Text = ""
    End Sub

    ''' <summary>
    ''' The menu strip and SS1 show the same one-word hint.
    ''' </summary>
    Private Sub MenuStrip1_MouseMove(sender As Object, e As MouseEventArgs) Handles MS1.MouseMove
        Me.SSL1.Text = "コマンド"
    End Sub

    Private Sub SS1_MouseMove(sender As Object, e As MouseEventArgs) Handles SS1.MouseMove
        Me.SSL1.Text = "コマンド"
    End Sub

#End Region

    ''' <summary>
    ''' Writes one CSV line for each lottery number from 1 to 43. Each line holds the zero-padded
    ''' number, the count from the DGV51 grid and the weight from Tar. The header comes first, then
    ''' the numbers in ascending order.
    ''' </summary>
    Private Sub Label92_Click(sender As Object, e As EventArgs) Handles Label92.Click
        ' The file at master must exist, or the click does nothing: no dialog opens and no file is
        ' written. Its contents are not read here.
        If System.IO.File.Exists(master) = True Then
            ' The suggested name is one more than saikou, then "_master". For example, saikou =
            ' 1800 gives "1801_master".
            Me.SFD1.FileName = (saikou + 1).ToString + "_master"

            ' Cancelling the dialog writes nothing.
            Dim sd As DialogResult = Me.SFD1.ShowDialog()
            If sd = Windows.Forms.DialogResult.OK Then
                ' The chosen name is kept in the shared path field, which Button11_Click also
                ' assigns.
                Me.path = Me.SFD1.FileName
                ' False overwrites an existing file instead of appending to it, and code page
                ' 65001 is UTF-8.
                Dim sw As New System.IO.StreamWriter(Me.path, False, System.Text.Encoding.GetEncoding(65001))
                ' The header names three columns: number, output count and priority. Every data
                ' line below must keep that order.
                sw.WriteLine("本数字,出力数,優先度")
                Dim dat As StringBuilder
                ' The grid is read as ten numbers per row. The cell in column j of row i stands
                ' for number j + 10 * i, so DGV51 must have at least ten columns.
                For i As Integer = 0 To Me.DGV51.Rows.Count - 1
                    For j As Integer = 0 To 9
                        ' For example, row 2, column 5 gives num = 5 + 20 = 25, the cell where
                        ' Button16_Click put the count for number 25.
                        Dim num As Integer = j + (i * 10)
                        ' The range check skips the empty first cell of row 0 (num 0), columns 4
                        ' to 9 of row 4 (nums 44 to 49), and any row after the fifth. If DGV51 has
                        ' no rows, only the header is written.
                        If num >= 1 And num <= 43 Then
                            ' Item takes the column first, then the row. For example, number 7
                            ' with a count of 12 and Tar(7) = 3 gives the line "07,12,3".
                            dat = New StringBuilder(num.ToString("00") & "," & Me.DGV51.Item(j, i).Value.ToString & "," & Tar(num).ToString)
                            sw.WriteLine(dat)
                        End If
                    Next j
                Next i
                ' Close writes any lines still in the buffer to the file.
                sw.Close()
            End If
        End If
    End Sub
End Class
