' Reads past lottery draws from a comma-separated data file, takes a window of draws ending at the
' count in TextBox1, and for each main number 1 to 43 counts how often an appearance follows an
' appearance in the previous draw, grouped by run length in DGV1. On load the range comes from
' Form1, sai copies the total draw count, and jun runs touroku (read, encode, sort, index
' positions) and then keisan (count runs, fill the grid). The shared arrays ok, ss and saidai
' carry results from touroku to keisan. hyou and an average of the row 1 percentages are handed
' back to Form1. Button1 reruns the same path after suuji checks that the range fits.
Imports System.Text
Imports System.IO
Public Class 連続率
    Public mpath As String = GetAppPath() & "\manual.htm" 'パス取得
    Public lotod As String = GetAppPath() & "\data\loto.dat"
    Public saikou As Integer '総抽選回数
    ''' <summary>
    ''' touroku sizes this again to saikou: the first index holds the six main numbers and the
    ''' second is the data line.
    ''' </summary>
    Public loto(5, 500) As Integer '抽選数字
    ''' <summary>
    ''' hyou(x, z) counts appearances of number x that are the z-th in a row (z = 0 for
    ''' non-consecutive); keisan sizes and fills it again.
    ''' </summary>
    Public hyou(44, 10) As Integer '連続数を入れる配列
    Public syuu() As Integer '集配列
    Public saidai As Integer '最大連続範囲
    ''' <summary>
    ''' ss(x, k) holds the window position of the k-th appearance of number x; ss(x, 0) stays 0.
    ''' </summary>
    Public ss(43, 100) As Integer
    ''' <summary>
    ''' Appearance count per number in the window, using indexes 1 to 43 only.
    ''' </summary>
    Public ok(43) As Integer
    Public o(43) As Integer
    Public o2(43) As Integer
    Public Shared Function GetAppPath() As String
        Return System.IO.Path.GetDirectoryName( _
                System.Reflection.Assembly.GetExecutingAssembly.Location)
    End Function
    Private Sub 連続率_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        If Form1.ysoukeisann = True Then
            ' CB1's range is taken by name (Form1.CB1Hani).
            ComboBox1.SelectedIndex = ComboBox1.FindStringExact(Form1.CB1Hani())
        ElseIf Form1.ysoukeisann = False Then
            ComboBox1.SelectedIndex = Form1.COB4.SelectedIndex
        End If
        ' sai must come before jun, because touroku sizes loto by saikou and reads the end draw
        ' from TextBox1.
        sai()
        jun()
        Form1.renzokuhyou = CType(hyou.Clone, Integer(,))
        If Form1.LoadMost = True Then
            WindowState = FormWindowState.Normal
            Me.MinimumSize = New System.Drawing.Size(480, 480)
            Me.Size = New System.Drawing.Size(480, 480)
        End If
        Me.TopMost = True
        '平均連続率
        Dim rr As Integer = 0
        Dim cellText As String
        For i As Integer = 0 To 42
            cellText = If(DGV1.Rows.Count > 1, DGV1.Item(i, 1).Value.ToString, "－")
            ' "－" (no such run in the range, or no run at all: no row 1) counts as 0%, as
            ' saikako32 reads these cells.
            If cellText.Length > 1 Then
                ' "3回(25%)" splits at "(" and then at "%", leaving "25".
                Dim afterParen() As String = cellText.Split("(")
                Dim percentPart() As String = afterParen(1).Split("%")
                rr = rr + CDbl(percentPart(0))
            End If
        Next
        ' A sum of 860 gives 20 here and 20.0% on the label (860 / 4300 = 0.2).
        Form1.osme2(3, 0) = CInt(rr / 43)
        Dim ii As Double = CDbl(rr / 4300)
        Form1.Label98.Text = Form1.Label98.Text.Split("　"c)(0) & "　平均連続率" & ii.ToString("0.0%")
    End Sub
    Private Sub sai()
        saikou = Form1.saikou
        TextBox1.Text = CStr(saikou)
    End Sub

    Private Sub touroku()
        ' Code page 932 is Shift-JIS.
        Dim rn As New IO.StreamReader(lotod, System.Text.Encoding.GetEncoding(932))
        Dim r As Integer
        Dim a As Integer
        r = TextBox1.Text 'txtでは遅い
        ReDim loto(5, saikou)
        Do While rn.Peek > -1
            Dim ln As String = rn.ReadLine

            ' On the first pass a second line is read, so the file's first line is skipped as a
            ' header.
            If a = 0 Then
                ln = rn.ReadLine
            End If

            Dim lo() As String = ln.Split(",")



            ' Field 0 is not read; fields 1 to 6 are the six main numbers. The file must hold no
            ' more than saikou + 1 data lines, or the ReDim bounds are exceeded.
            loto(0, a) = CInt(lo(1))
            loto(1, a) = CInt(lo(2))
            loto(2, a) = CInt(lo(3))
            loto(3, a) = CInt(lo(4))
            loto(4, a) = CInt(lo(5))
            loto(5, a) = CInt(lo(6))

            a = a + 1
        Loop
        rn.Close()

        Dim hani As Integer
        ' Index 0 takes all r draws; the other indexes take a fixed count of the latest draws.
        Select Case ComboBox1.SelectedIndex
            Case 0
                hani = r
            Case 1
                hani = 5
            Case 2
                hani = 10
            Case 3
                hani = 20
            Case 4
                hani = 30
            Case 5
                hani = 40
            Case 6
                hani = 50
            Case 7
                hani = 100
            Case 8
                hani = 150
            Case 9
                hani = 200
            Case 10
                hani = 300
        End Select
        ReDim syuu(hani * 6 - 1)
        Dim c As Integer
        Dim b As Integer
        Dim w As Integer
        For i As Integer = 0 To 42
            b = b + 1
            ok(b) = 0
        Next
        c = r - hani
        For i As Integer = 0 To hani - 1
            w = w + 1
            Dim x As Integer = w * 6 - 6
            Dim x2 As Integer = w * 6 - 5
            Dim x3 As Integer = w * 6 - 4
            Dim x4 As Integer = w * 6 - 3
            Dim x5 As Integer = w * 6 - 2
            Dim x6 As Integer = w * 6 - 1
            ' Each entry packs number * 10000 + position. Decoding by rounding only works while w
            ' stays below 5000.
            syuu(x) = loto(0, c) * 10000 + w
            syuu(x2) = loto(1, c) * 10000 + w
            syuu(x3) = loto(2, c) * 10000 + w
            syuu(x4) = loto(3, c) * 10000 + w
            syuu(x5) = loto(4, c) * 10000 + w
            syuu(x6) = loto(5, c) * 10000 + w
            c = c + 1
        Next

        ' After sorting, entries are grouped by number, and each group is in ascending window
        ' position.
        System.Array.Sort(syuu)

        Dim aa As Integer
        Do Until aa >= hani * 6
            ' 70003 / 10000 = 7.0003 rounds to 7, and num = 70003 - 70000 = 3.
            Dim fu As Integer = CInt(syuu(aa) / 10000)
            Dim num As Integer = syuu(aa) - fu * 10000
            If aa > 0 Then
                Dim fu2 As Integer = CInt(syuu(aa - 1) / 10000)
                Dim num2 As Integer = syuu(aa - 1) - fu2 * 10000
                If fu = fu2 Then
                    ' saidai is the largest gap between successive appearances of one number, or
                    ' from a number's last appearance to r. It is not reset, so it keeps the
                    ' largest value from any earlier run.
                    If saidai < (num - num2) Then
                        saidai = num - num2
                    End If
                Else
                    If saidai < (r - num2) Then
                        saidai = r - num2
                    End If
                End If
            End If
            ok(fu) = ok(fu) + 1
            o2(fu) = o2(fu) + 1
            aa = aa + 1
        Loop

        ' After the descending sort, o2(0) is the highest count, which sizes the second dimension
        ' of ss.
        System.Array.Sort(o2)
        System.Array.Reverse(o2)
        ReDim ss(43, o2(0))
        ReDim o(43)
        Dim dd As Integer
        Do Until dd >= hani * 6
            Dim fu3 As Integer = CInt(syuu(dd) / 10000)

            Dim num3 As Integer = syuu(dd) - fu3 * 10000

            o(fu3) = o(fu3) + 1

            If ok(fu3) >= o(fu3) Then
                ss(fu3, o(fu3)) = num3
            End If

            dd = dd + 1
        Loop

    End Sub

    Private Sub keisan()
        DGV1.Columns.Clear()
        DGV1.Rows.Clear()

        Dim row As Integer ' 連続数分
        Dim x As Integer '本数字別
        Dim y As Integer '本数字別連続コマ数
        Dim z As Integer
        Dim i As Integer = 0
        Do Until i >= 43
            i = i + 1
            Dim clm As New DataGridViewTextBoxColumn()
            clm.DataPropertyName = "Column" & i.ToString
            clm.Name = "Column" & i.ToString
            clm.HeaderText = "本数字 " & i.ToString
            DGV1.Columns.Add(clm)
        Loop
        ' A floor of 100 keeps hyou at least 101 rows deep.
        If saidai < 100 Then
            saidai = 100
        End If
        ReDim hyou(44, saidai)
        Dim Bunbo As Integer '非連続＋連続空文字列＋1
        ' If number 5 appears at positions 2, 3, 4 and 8, z goes 0, 1, 2, 0, giving hyou(5, 0) =
        ' 2, hyou(5, 1) = 1 and hyou(5, 2) = 1.
        For x = 1 To 43
            y = 0
            Do Until y >= ok(x)
                y = y + 1
                Dim aa As Integer
                ' A difference of 1 means the number also came up in the previous draw, so the run
                ' length z grows. Any other gap, and a number's first sighting, reset z to 0, the
                ' non-consecutive row.
                aa = CInt(ss(x, y) - ss(x, y - 1))
                If aa = 1 And y > 1 Then
                    z = z + 1
                    hyou(x, z) = hyou(x, z) + 1
                Else
                    z = 0
                    hyou(x, z) = hyou(x, z) + 1

                End If
                ' Bunbo ends as the deepest z for any number and sets how many grid rows are
                ' built.
                If Bunbo <= z Then
                    Bunbo = z
                End If

            Loop

        Next

        ' Row 0 is non-consecutive, and row k is labelled k+1連続.
        Do Until row > Bunbo

            DGV1.Rows.Add()
            If row = 0 Then
                DGV1.Rows(row).HeaderCell.Value = "非連続"
            Else
                Dim i1 As Integer = row + 1
                DGV1.Rows(row).HeaderCell.Value = i1.ToString & "連続"
            End If
            Dim ans As Integer 'パーセント文字列として計算する
            Dim par As Integer 'パーセント
            x = 0
            Do Until x >= 43
                x = x + 1
                ans = hyou(x, row).ToString
                If ans = 0 Then
                    DGV1.Item(x - 1, row).Value = "－"
                Else

                    ' In the example above, row 0 shows 2回(50%) because 2 of ok(5) = 4 appearances
                    ' are non-consecutive.
                    par = CInt((ans / ok(x)) * 100)
                    Dim bui As New System.Text.StringBuilder(ans.ToString & "回(" & par.ToString & "%)")
                    DGV1.Item(x - 1, row).Value = bui.ToString
                End If
            Loop
            row = row + 1
        Loop

    End Sub
    Private Sub jun()
        touroku()
        keisan()
    End Sub


    Private Sub suuji()
        If TextBox1.TextLength = 0 Then
            MessageBox.Show("範囲を設定してください。")
            Exit Sub
        End If
        Dim num As Integer = TextBox1.Text
        Dim i As Integer
        ' The window start c = r - hani must be at least 1, so jun runs only if the typed count
        ' exceeds the window size.
        Select Case ComboBox1.SelectedIndex - 1
            Case -1
                i = num
            Case 0
                i = num - 5
            Case 1
                i = num - 10
            Case 2
                i = num - 20
            Case 3
                i = num - 30
            Case 4
                i = num - 40
            Case 5
                i = num - 50
            Case 6
                i = num - 100
            Case 7
                i = num - 150
            Case 8
                i = num - 200
            Case 9
                i = num - 300
        End Select
        If i > 0 Then
            jun()
        Else
            MessageBox.Show("設定回数が不足しています。")
        End If
    End Sub

    Private Sub Button1_Click(ByVal sender As Object, ByVal e As System.EventArgs) Handles Button1.Click
        suuji()
    End Sub

    Private Sub textbox1_KeyPress(ByVal sender As Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress

        ' Only digits, backspace and a period get through.
        If ((e.KeyChar < "0"c Or e.KeyChar > "9"c) And
            (e.KeyChar <> vbBack) And
            (e.KeyChar <> "."c)) Then
            e.Handled = True
        End If

    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        If TextBox1.TextLength > 0 Then
            Dim a As Integer
            If Not Integer.TryParse(TextBox1.Text, a) OrElse a > saikou Then
                ' A value above the total draw count, or below zero, or text that is no whole
                ' number, is put back to the total.
                TextBox1.Text = saikou
            ElseIf a < 0 Then
                TextBox1.Text = saikou
            End If
        End If
    End Sub


    Private Sub 連続率_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        ' Puts the main form back on top when this window closes.
        Form1.TopMost = True
    End Sub

End Class
