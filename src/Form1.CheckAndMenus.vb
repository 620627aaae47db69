Imports System.IO
Imports System.Text
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Scores every entry in ListBox2 against the draw entered in ComboBox12 to ComboBox17 (six
    ''' numbers) and ComboBox18 (the extra number). It counts entries per prize class, tags the
    ''' winners, fills the TL labels, stores the first five rates in parset for Button11_Click, and
    ''' writes per-number counts into DGV51. Nothing happens when ListBox2 is empty, which also
    ''' keeps the divisions by the entry count below from dividing by zero.
    ''' </summary>
    Private Sub Button16_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button16.Click
        If ListBox2.Items.Count > 0 Then
            ' Button11 is enabled here because its export reads the parset values and the tags
            ' that this run sets.
            Button11.Enabled = True
            Dim A, B, C, D, EE, F, G, i, m, p, q, rate As Integer
            Dim rate1, rate2, rate3, rate4, rate5 As Integer
            Dim win(), rank() As Integer
            Dim len() As String
            Dim waru() As String
            DGV51.Rows.Clear()
            ' win(0) to win(7) count entries by score class, from six main hits at index 0 down to
            ' fewer than one main hit at index 7.
            win = New Integer() {0, 0, 0, 0, 0, 0, 0, 0}
            ' rank(n) counts how often number n appears across all entries. Indices run from 0 to
            ' 43, so a number above 43 in an entry throws IndexOutOfRangeException.
            rank = New Integer(43) {}

            ' Each Text is converted to Integer implicitly, so empty or non-numeric text throws
            ' InvalidCastException.
            A = ComboBox12.Text
            B = ComboBox13.Text
            C = ComboBox14.Text
            D = ComboBox15.Text
            EE = ComboBox16.Text
            F = ComboBox17.Text
            G = ComboBox18.Text
            For i = 0 To ListBox2.Items.Count - 1
                q = 0
                ' An entry is expected as six two-digit numbers joined by commas, such as
                ' "01,02,03,04,05,06", which is 17 characters long. After a run, a tag such as "
                ' 5等" may follow the sixth number.
                len = ListBox2.Items(i).ToString.Split(",")
                ' The sixth field is split on a space so that a tag added by an earlier run is
                ' dropped and waru(0) is the bare number.
                waru = len(5).Split(" ")
                Dim w1 As Integer = len(0)
                Dim w2 As Integer = len(1)
                Dim w3 As Integer = len(2)
                Dim w4 As Integer = len(3)
                Dim w5 As Integer = len(4)
                Dim w6 As Integer = waru(0)
                rank(w1) += 1
                rank(w2) += 1
                rank(w3) += 1
                rank(w4) += 1
                rank(w5) += 1
                rank(w6) += 1

                ' Each number adds 10 if it equals one of the six main numbers and 1 if it equals
                ' G. Case order matters: if G equals a main number, the first Case matches and the
                ' number counts as a main hit. The tens digit of q counts main hits and the units
                ' digit counts bonus hits.
                Select Case w1
                    Case A, B, C, D, EE, F
                        q += 10
                    Case G
                        q += 1
                End Select
                Select Case w2
                    Case A, B, C, D, EE, F
                        q += 10
                    Case G
                        q += 1
                End Select
                Select Case w3
                    Case A, B, C, D, EE, F
                        q += 10
                    Case G
                        q += 1
                End Select
                Select Case w4
                    Case A, B, C, D, EE, F
                        q += 10
                    Case G
                        q += 1
                End Select
                Select Case w5
                    Case A, B, C, D, EE, F
                        q += 10
                    Case G
                        q += 1
                End Select
                Select Case w6
                    Case A, B, C, D, EE, F
                        q += 10
                    Case G
                        q += 1
                End Select

                ' Five main hits plus G give q = 51, which counts in win(1) and is tagged " 2等".
                ' Five main hits without G give 50, which counts in win(2) and is tagged " 3等".
                ' Below five hits the bonus digit makes no difference. A score not listed, such as
                ' 2 from G appearing twice, falls through and is counted nowhere.
                Select Case q
                    Case 0, 1
                        win(7) += 1
                    Case 10, 11
                        win(6) += 1
                    Case 20, 21
                        win(5) += 1
                    Case 30, 31
                        win(4) += 1
                        ' The length test tags only an untagged 17-character entry, so running the
                        ' check again adds no second tag. Each winner is selected in turn, so the
                        ' last winning entry stays selected after the loop.
                        If ListBox2.Items(i).ToString.Count = 17 Then ListBox2.Items(i) += " 5等"
                        ListBox2.SelectedIndex = i
                    Case 40, 41
                        win(3) += 1
                        If ListBox2.Items(i).ToString.Count = 17 Then ListBox2.Items(i) += " 4等"
                        ListBox2.SelectedIndex = i
                    Case 50
                        win(2) += 1
                        If ListBox2.Items(i).ToString.Count = 17 Then ListBox2.Items(i) += " 3等"
                        ListBox2.SelectedIndex = i
                    Case 51
                        win(1) += 1
                        If ListBox2.Items(i).ToString.Count = 17 Then ListBox2.Items(i) += " 2等"
                        ListBox2.SelectedIndex = i
                    Case 60
                        win(0) += 1
                        If ListBox2.Items(i).ToString.Count = 17 Then ListBox2.Items(i) += " 1等"
                        ListBox2.SelectedIndex = i
                End Select
            Next

            ' After the For loop, i equals ListBox2.Items.Count, so every rate below is divided by
            ' the number of entries.
            TL1.Text = win(0).ToString
            ' Each prize amount is a fixed value per hit, multiplied by the hit count.
            TL11.Text = 100000000 * win(0)
            ' The quotient is a Double, rounded into an Integer in tenths of a percent, then
            ' divided by 10 for display. For example, 3 wins in 200 entries give 3 / 200 * 1000 =
            ' 15, shown as "1.5 %".
            rate1 = win(0) / i * 1000
            TL12.Text = (rate1 / 10).ToString & " %"
            TL2.Text = win(1).ToString
            TL21.Text = 15000000 * win(1)
            rate2 = win(1) / i * 1000
            TL22.Text = (rate2 / 10).ToString & " %"
            TL3.Text = win(2).ToString
            TL31.Text = 500000 * win(2)
            rate3 = win(2) / i * 1000
            TL32.Text = (rate3 / 10).ToString & " %"
            TL4.Text = win(3).ToString
            TL41.Text = 9500 * win(3).ToString
            rate4 = win(3) / i * 1000
            TL42.Text = (rate4 / 10).ToString & " %"
            TL5.Text = win(4).ToString
            TL51.Text = 1000 * win(4)
            rate5 = win(4) / i * 1000
            TL52.Text = (rate5 / 10).ToString & " %"
            TL6.Text = win(5).ToString
            rate = win(5) / i * 1000
            TL62.Text = (rate / 10).ToString & " %"
            TL7.Text = win(6).ToString
            rate = win(6) / i * 1000
            TL72.Text = (rate / 10).ToString & " %"
            TL8.Text = win(7).ToString
            rate = win(7) / i * 1000
            TL82.Text = (rate / 10).ToString & " %"
            TL9.Text = (win(0) + win(1) + win(2) + win(3) + win(4)).ToString
            ' The total uses Integer arithmetic, so it throws OverflowException once it passes
            ' Integer.MaxValue, for example at 22 top-prize hits (22 × 100,000,000).
            p = 100000000 * win(0) + 15000000 * win(1) + 500000 * win(2) + 9500 * win(3) + 1000 * win(4)
            ' The "C" format shows p as currency in the current culture.
            TL91.Text = p.ToString("C")
            ' The overall rate counts only the five prize classes, win(0) to win(4).
            rate = (win(0) + win(1) + win(2) + win(3) + win(4)) / i * 1000
            TL92.Text = (rate / 10).ToString & " %"

            ' parset keeps the five prize-class rates as percentages with one decimal.
            ' Button11_Click prints them with two decimals.
            parset(0) = rate1 / 10
            parset(1) = rate2 / 10
            parset(2) = rate3 / 10
            parset(3) = rate4 / 10
            parset(4) = rate5 / 10

            ' DGV51 gets five rows, and row m holds the counts for numbers 10m to 10m + 9. Row 0
            ' starts with an empty cell because there is no number 0, and row 4 has only four
            ' cells, for 40 to 43. Label92_Click reads this same layout back.
            For m = 0 To 4
                Select Case m
                    Case 0
                        DGV51.Rows.Add("", rank(1), rank(2), rank(3), rank(4), rank(5), rank(6), rank(7), rank(8), rank(9))
                    Case 1
                        DGV51.Rows.Add(rank(10), rank(11), rank(12), rank(13), rank(14), rank(15), rank(16), rank(17), rank(18), rank(19))
                    Case 2
                        DGV51.Rows.Add(rank(20), rank(21), rank(22), rank(23), rank(24), rank(25), rank(26), rank(27), rank(28), rank(29))
                    Case 3
                        DGV51.Rows.Add(rank(30), rank(31), rank(32), rank(33), rank(34), rank(35), rank(36), rank(37), rank(38), rank(39))
                    Case 4
                        DGV51.Rows.Add(rank(40), rank(41), rank(42), rank(43))
                End Select
                ' The row headers read "00", "10", and so on up to "40": the tens of the numbers
                ' in that row.
                DGV51.Rows(m).HeaderCell.Value = m.ToString & "0"
            Next
        End If
    End Sub

    ''' <summary>
    ''' Picking a number fills the next field with that number plus one, zero-padded, and 44 is held
    ''' at 43. For example, "07" sets ComboBox13 to "08". The same pattern runs from ComboBox12
    ''' through ComboBox16 and ends by setting ComboBox17.
    ''' </summary>
    Private Sub ComboBox12_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox12.SelectedIndexChanged
        Dim A As Integer = ComboBox12.Text + 1
        Dim B As String = A.ToString("00")
        ' B is a String compared with an Integer, so VB converts it for the comparison and "44"
        ' matches.
        If B = 44 Then B = 43
        ComboBox13.Text = B
    End Sub

    Private Sub ComboBox13_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox13.SelectedIndexChanged
        Dim A As Integer = ComboBox13.Text + 1
        Dim B As String = A.ToString("00")
        If B = 44 Then B = 43
        ComboBox14.Text = B
    End Sub

    Private Sub ComboBox14_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox14.SelectedIndexChanged
        Dim A As Integer = ComboBox14.Text + 1
        Dim B As String = A.ToString("00")
        If B = 44 Then B = 43
        ComboBox15.Text = B
    End Sub

    Private Sub ComboBox15_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox15.SelectedIndexChanged
        Dim A As Integer = ComboBox15.Text + 1
        Dim B As String = A.ToString("00")
        If B = 44 Then B = 43
        ComboBox16.Text = B
    End Sub

    Private Sub ComboBox16_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox16.SelectedIndexChanged
        Dim A As Integer = ComboBox16.Text + 1
        Dim B As String = A.ToString("00")
        If B = 44 Then B = 43
        ComboBox17.Text = B
    End Sub

    ''' <summary>
    ''' Choosing the extra number is what enables Button16, so a check starts only after ComboBox18
    ''' has a selection.
    ''' </summary>
    Private Sub ComboBox18_SelectedIndexChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles ComboBox18.SelectedIndexChanged
        Button16.Enabled = True
    End Sub

    Private Sub 内容CToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 内容CToolStripMenuItem.Click
        ' The help file is expected in the program folder, under the name "LOTO WORKER.chm".
        Dim path As String = GetAppPath() + "\LOTO WORKER.chm"
        Help.ShowHelp(Me, path)
    End Sub

    Private Sub バージョン情報AToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles バージョン情報AToolStripMenuItem.Click
        ' The default instance of AboutBox1 opens modeless, so the main form stays usable.
        AboutBox1.Show()
    End Sub

    ''' <summary>
    ''' Downloads new data and save files, writes them to disk, empties and refills the grids, then
    ''' checks the published version. The network test only reports whether any interface is up, so
    ''' the downloads can still fail with a WebException, which the Catch below handles.
    ''' </summary>
    Private Sub データダウンロードToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles データダウンロードToolStripMenuItem.Click
        If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then

            Dim wc As System.Net.WebClient
            Dim filename As String

            ' The splash screen stays up across both downloads and the refill. It is closed in the
            ' Catch on failure, or once the refill ends.
            SplashScreen1.Show()
            'ダウンロードするURLとファイルのパスを指定する
            wc = New System.Net.WebClient()
            'loto6
            Dim lotoData(), saveData() As Byte
            Try
                lotoData = wc.DownloadData("http://loto-data.example/download/loto.dat")
                wc.Dispose()
                'save
                saveData = wc.DownloadData("http://loto-data.example/download/save.dat")
                wc.Dispose()
            Catch ex As System.Net.WebException
                ' Nothing is written, so the data and the tabs stay as they were.
                SplashScreen1.Close()
                MessageBox.Show("ネットワークに接続されていません。" & vbCrLf & "ネットワークへの接続確認後、再度ダウンロードを行ってください。", "接続エラー")
                Exit Sub
            End Try
            ' Both files are written only once both came: a failed download would delete its file.
            File.WriteAllBytes(lotod, lotoData)
            File.WriteAllBytes(sav, saveData)
            'データグリッドビューの内容をクリア
            DGV1.Rows.Clear()
            DGV2.Rows.Clear()
            DGV21.Rows.Clear()
            DGV22.Rows.Clear()
            DGV22.Columns.Clear()
            DGV23.Rows.Clear()
            DGV3.Rows.Clear()
            DGV31.Rows.Clear()
            DGV32.Rows.Clear()
            DGV4.Rows.Clear()
            DGV51.Rows.Clear()

            ' ysoukeisann is set back to False before the refill calls below run.
            ysoukeisann = False
            'データグリッドビュー再表示
            sai()
            kakod()
            zensyutuLoad()
            saikako11()
            saikako12()
            saikako13()
            saikako21()
            saikako22()
            saikako3()
            saikako32()
            save()
            TabControl1.Enabled = True
            SplashScreen1.Close()

            'verup
            filename = GetAppPath() + "\ver.dat"
            wc.DownloadFile("http://loto-data.example/download/ver.dat", filename)
            wc.Dispose()
            Dim Standarddata As System.IO.StreamReader
            ' Code page 932 is Shift_JIS, the encoding ver.dat is read in.
            Standarddata = New StreamReader(filename, System.Text.Encoding.GetEncoding(932))

            Dim VerCheck As Boolean = False
            While Standarddata.Peek() > -1
                Dim LineString As String
                Dim LineFields() As String
                LineString = Standarddata.ReadLine
                LineFields = LineString.Split(",")
                ' Only a line whose first field is "LOTO WORKER" is used, and that line must have
                ' a second field. The comparison with Verup is plain string equality, so any
                ' difference, older or newer, counts as an update; for example, "1.196" against
                ' "1.2" shows the prompt.
                If LineFields(0) = "LOTO WORKER" Then
                    If LineFields(1) = Verup Then
                        '更新無し
                    Else
                        '更新あり
                        Dim dlgresult As DialogResult
                        dlgresult = MessageBox.Show("データ更新作業が完了しました。" & vbCrLf & vbCrLf _
                                                    & "LOTO WORKER" & vbCrLf & "サイトより最新版をダウンロードして下さい。" _
                                                    & vbCrLf & vbCrLf & "ダウンロードページを開きますか？", "Ver.確認", MessageBoxButtons.YesNo)
                        If dlgresult = Windows.Forms.DialogResult.Yes Then
                            ' Process.Start hands the URL to the shell, which opens it in the
                            ' default browser.
                            System.Diagnostics.Process.Start("http://loto-data.example/download.html")
                        End If
                    End If
                End If
            End While
            'ファイルを閉じる
            Standarddata.Close()
            System.IO.File.Delete(filename)
            ' B18 and Button4 are enabled after the download, as endl does when err is False.
            B18.Enabled = True
            Button4.Enabled = True
        Else
            MessageBox.Show("ネットワークに接続されていません。" & vbCrLf & "ネットワークへの接続確認後、再度ダウンロードを行ってください。", "接続エラー")
        End If
    End Sub

    ''' <summary>
    ''' Runs the same version check as the end of the data download, but on its own. The download is
    ''' inside the Try, and an equal version shows a message that the program is up to date.
    ''' </summary>
    Private Sub VerUPToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles VerUPToolStripMenuItem.Click
        If System.Net.NetworkInformation.NetworkInterface.GetIsNetworkAvailable Then

            Dim filename As String
            Dim wc As System.Net.WebClient
            wc = New System.Net.WebClient()
            filename = GetAppPath() + "\ver.dat"
            Try
                wc.DownloadFile("http://loto-data.example/download/ver.dat", filename)
            Catch ex As System.Net.WebException
                MessageBox.Show("ネットワークに接続されていません。" & vbCrLf & "ネットワークへの接続確認後、再度ダウンロードを行ってください。", "接続エラー")
                Exit Sub
            End Try
            wc.Dispose()
            Dim Standarddata As System.IO.StreamReader
            Standarddata = New StreamReader(filename, System.Text.Encoding.GetEncoding(932))

            Dim VerCheck As Boolean = False
            While Standarddata.Peek() > -1
                Dim LineString As String
                Dim LineFields() As String
                LineString = Standarddata.ReadLine
                LineFields = LineString.Split(",")
                If LineFields(0) = "LOTO WORKER" Then
                    ' A ver.dat with several "LOTO WORKER" lines shows one message for each of
                    ' them.
                    If LineFields(1) = Verup Then
                        MessageBox.Show("使用中のLOTO WORKERは最新版です", "Ver.確認")
                    Else
                        '更新あり
                        Dim dlgresult As DialogResult
                        dlgresult = MessageBox.Show("LOTO WORKERが更新されています。" & vbCrLf & "サイトより最新版をダウンロードして下さい。" _
                                                    & vbCrLf & vbCrLf & "ダウンロードページを開きますか？", "Ver.確認", MessageBoxButtons.YesNo)
                        If dlgresult = Windows.Forms.DialogResult.Yes Then
                            System.Diagnostics.Process.Start("http://loto-data.example/download.html")
                        End If
                    End If
                End If
            End While
            'ファイルを閉じる
            Standarddata.Close()
            System.IO.File.Delete(filename)

        Else
            MessageBox.Show("ネットワークに接続されていません。" & vbCrLf & "ネットワークへの接続確認後、再度ダウンロードを行ってください。", "接続エラー")
        End If
    End Sub

    ''' <summary>
    ''' Closing the form raises FormClosed, and its handler calls save().
    ''' </summary>
    Private Sub 終了XToolStripMenuItem_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles 終了XToolStripMenuItem.Click
        Me.Close()
    End Sub

    ''' <summary>
    ''' err decides whether Button4 and B18 can be used, and the two always change together.
    ''' </summary>
    Private Sub endl()
        If err = False Then
            Button4.Enabled = True
            B18.Enabled = True
        Else
            Button4.Enabled = False
            B18.Enabled = False
        End If
    End Sub
    ''' <summary>
    ''' Draws the frame of a chart into a new bitmap the size of PB1 and shows it there. The scale
    ''' follows the form's width, not PB1's: below 800 pixels it is 0.79, below 1024 pixels it is
    ''' 1.0, and otherwise 1.28.
    ''' </summary>
    Private Sub PB()
        Dim bairitu As Double = 1
        Dim g As Graphics
        Dim width As Integer
        ' PictureBox1にグラフを描くためのBitmapを作成する
        width = Me.Width
        If width < 800 Then
            bairitu = 0.79
        ElseIf width < 1024 Then
            bairitu = 1.0
        Else
            bairitu = 1.28
        End If
        Dim bmp As New Bitmap(My.Resources.maru, PB1.Width, PB1.Height)

        'Graphicsオブジェクトの作成
        g = Graphics.FromImage(bmp)

        g.FillRectangle(Brushes.WhiteSmoke, 0, 0, PB1.Width, PB1.Height)


        Dim p As New Pen(Color.Black, 1)

        ' Coordinates are scaled, then rounded to Integer by the Point conversion. At a scale of
        ' 1.28, x = 106 × 1.28 = 135.68 becomes 136, and the bottom y = 180 × 1.28 = 230.4 becomes
        ' 230. Five vertical lines are drawn about 110 units apart, then a horizontal line at y =
        ' 188 from x = 32 to 562.
        g.DrawLine(p, New Point(106 * bairitu, 1), New Point(106 * bairitu, 180 * bairitu))
        g.DrawLine(p, New Point(215 * bairitu, 1), New Point(215 * bairitu, 180 * bairitu))
        g.DrawLine(p, New Point(325 * bairitu, 1), New Point(325 * bairitu, 180 * bairitu))
        g.DrawLine(p, New Point(435 * bairitu, 1), New Point(435 * bairitu, 180 * bairitu))
        g.DrawLine(p, New Point(545 * bairitu, 1), New Point(545 * bairitu, 180 * bairitu))
        g.DrawLine(p, New Point(32 * bairitu, 188 * bairitu), New Point(562 * bairitu, 188 * bairitu))

        ' The Graphics is disposed once drawing is done, and the bitmap stays in use as PB1's
        ' image.
        g.Dispose()

        'PictureBox1に表示する
        PB1.Image = bmp


    End Sub

    ''' <summary>
    ''' Exports the check result: a summary line with the five prize-class counts and rates, then
    ''' every entry that Button16_Click tagged. The suggested file name is saikou followed by "_結果".
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click
        Dim a As StringBuilder
        Dim i As Integer
        SFD1.FileName = saikou.ToString + "_結果"
        If SFD1.ShowDialog() = Windows.Forms.DialogResult.OK Then
            path = SFD1.FileName
            ' The file is written as UTF-8, and False replaces any existing file of that name
            ' instead of appending to it.
            Dim sw As New StreamWriter(path, False, Encoding.GetEncoding(65001))
            ' parset is filled by Button16_Click, and its values are printed with two decimals, so
            ' 1.5 becomes "1.50".
            a = New StringBuilder("当選結果　1等:" + TL1.Text + "/(" + parset(0).ToString("0.00") + "%)" _
                                  + ",2等:" + TL2.Text + "/(" + parset(1).ToString("0.00") + "%)" _
                                  + ",3等:" + TL3.Text + "/(" + parset(2).ToString("0.00") + "%)" _
                                  + ",4等:" + TL4.Text + "/(" + parset(3).ToString("0.00") + "%)" _
                                  + ",5等:" + TL5.Text + "/(" + parset(4).ToString("0.00") + "%)")
            sw.WriteLine(a)
            For i = 0 To ListBox2.Items.Count - 1
                ' Only entries longer than 17 characters carry a prize tag, so only winners are
                ' written. The number is the entry's position in ListBox2 plus one, padded to five
                ' digits: a tagged third entry "01,02,03,04,05,06 5等" is written as
                ' "第00003位,01,02,03,04,05,06 5等当選".
                If ListBox2.Items.Item(i).ToString.Length > 17 Then
                    a = New StringBuilder("第" + (i + 1).ToString("00000") + "位," + ListBox2.Items.Item(i).ToString + "当選")
                    sw.WriteLine(a)
                End If
            Next
            sw.Close()
        End If
    End Sub

    ''' <summary>
    ''' Saves state on every close, including a close through the Exit menu item.
    ''' </summary>
    Private Sub Form1_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        save()
    End Sub

    ''' <summary>
    ''' CheckBox1 to CheckBox12 show the same hint as the CheckBox13 to CheckBox48 handlers in
    ''' Form1.Hints.vb, so changing the wording means changing both sets.
    ''' </summary>
    Private Sub CheckBox1_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CheckBox1.MouseMove
        SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox2_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CheckBox2.MouseMove
        SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox3_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CheckBox3.MouseMove
        SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox4_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CheckBox4.MouseMove
        SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox5_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CheckBox5.MouseMove
        SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox6_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CheckBox6.MouseMove
        SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox7_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CheckBox7.MouseMove
        SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox8_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CheckBox8.MouseMove
        SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox9_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CheckBox9.MouseMove
        SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox10_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CheckBox10.MouseMove
        SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox11_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CheckBox11.MouseMove
        SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

    Private Sub CheckBox12_MouseMove(ByVal sender As System.Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles CheckBox12.MouseMove
        SSL1.Text = "クリックにより変更します。【赤：使用する　青：使用しない】"
    End Sub

End Class
