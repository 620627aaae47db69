''' <summary>
''' Builds, for numbers 1 to 43, a table of how many draws pass between appearances. touroku reads
''' every draw from data\loto.dat and packs each number of the chosen window with its draw position
''' into syuu. It sorts them and fills ok, ss and saidai. keisan turns the position lists in ss into
''' gap counts in hyou and shows them with percentages in DGV1. jun runs the two in that order, on
''' load and from Button1 once suuji accepts the count box; hyou is then copied to Form1.syuukihyou.
''' </summary>
Public Class 周期
    ''' <summary>
    ''' Folder of the running assembly, the base of each file path below.
    ''' </summary>
    Shared Function GetAppPath() As String
        Return System.IO.Path.GetDirectoryName(System.Reflection.Assembly.GetExecutingAssembly().Location)
    End Function
    Public mpath As String = GetAppPath() & "\manual.htm"

    Public lotod As String = GetAppPath() & "\data\loto.dat"
    ''' <summary>
    ''' Taken from Form1 in sai; upper bound of the count box and of loto's draw dimension.
    ''' </summary>
    Public saikou As Integer
    ''' <summary>
    ''' loto(k, i) is the k-th of six numbers on the i-th data line, i from 0.
    ''' </summary>
    Public loto(5, 1000) As Integer
    ''' <summary>
    ''' hyou(n, g) counts how often number n came back after a gap of g draws; filled by keisan.
    ''' </summary>
    Public hyou(44, 100) As Integer
    ''' <summary>
    ''' Each entry is number * 10000 + draw position, so sorting groups by number, then by position.
    ''' </summary>
    Public syuu() As Integer
    ''' <summary>
    ''' Longest gap found, including a last appearance's distance to max; sets the grid's row count.
    ''' </summary>
    Public saidai As Integer
    ''' <summary>
    ''' ss(n, 1..ok(n)) holds n's positions in ascending order; ss(n, 0) stays 0.
    ''' </summary>
    Public ss(43, 100) As Integer
    Public ok(43) As Integer
    Public o(43) As Integer
    ''' <summary>
    ''' After sorting, only o2(0), the largest count, is read, to size ss.
    ''' </summary>
    Public o2(43) As Integer

    Private Sub 周期_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' True picks the item whose text equals Form1.CB1Hani(); False copies COB3's index.
        If Form1.ysoukeisann = True Then
            ComboBox1.SelectedIndex = ComboBox1.FindStringExact(Form1.CB1Hani())
        ElseIf Form1.ysoukeisann = False Then
            ComboBox1.SelectedIndex = Form1.COB3.SelectedIndex
        End If

        Call sai()
        Call jun()

        Form1.syuukihyou = hyou.Clone

        If Form1.LoadMost = True Then
            Me.WindowState = FormWindowState.Normal
            Me.MinimumSize = New Size(480, 480)
            Me.Size = New Size(480, 480)
        End If
        Me.TopMost = True

    End Sub

    Private Sub sai()
        saikou = Form1.saikou
        TextBox1.Text = saikou
    End Sub

    Private Sub touroku()
        Dim i, ii, tks, oka As Integer

        '１付き回数テーブル作成（loto(5, 1000)）
        Dim sr As System.IO.StreamReader = New System.IO.StreamReader(lotod, System.Text.Encoding.GetEncoding(932))
        Dim max As Integer = CInt(TextBox1.Text)
        ' loto holds every draw of the file; the count box max only ends the window.
        ReDim loto(5, saikou)
        saidai = 0
        Do Until sr.Peek() <= -1
            Dim readstr As String = sr.ReadLine()

            ' The first line is read past, so data begins on the second line.
            If i = 0 Then readstr = sr.ReadLine()

            Dim spl() As String = readstr.Split(CChar(","))

            loto(0, i) = CInt(spl(1))
            loto(1, i) = CInt(spl(2))
            loto(2, i) = CInt(spl(3))
            loto(3, i) = CInt(spl(4))
            loto(4, i) = CInt(spl(5))
            loto(5, i) = CInt(spl(6))

            i = i + 1
        Loop
        sr.Close()
        '1付き回数テーブル作成終了

        Dim zz As Integer
        ' Index 0 takes every draw up to max; the other indexes take the last 5 to 300 draws.
        Select Case ComboBox1.SelectedIndex
            Case 0 : zz = max
            Case 1 : zz = 5
            Case 2 : zz = 10
            Case 3 : zz = 20
            Case 4 : zz = 30
            Case 5 : zz = 40
            Case 6 : zz = 50
            Case 7 : zz = 100
            Case 8 : zz = 150
            Case 9 : zz = 200
            Case 10 : zz = 300
        End Select
        ReDim syuu(zz * 6 - 1)
        Do Until oka >= 43
            oka += 1
            ok(oka) = 0
        Loop

        ' cg is the window's first loto index; its position, cg + 1, equals ii + max - zz. E.g.
        ' max 100, zz 5 gives positions 96 to 100, and a 7 in the first is stored as 70096.
        Dim cg As Integer = max - zz

        Do Until tks >= zz
            ii += 1
            Dim j As Integer = ii * 6 - 6
            Dim k As Integer = ii * 6 - 5
            Dim l As Integer = ii * 6 - 4
            Dim a As Integer = ii * 6 - 3
            Dim s As Integer = ii * 6 - 2
            Dim d As Integer = ii * 6 - 1
            syuu(j) = loto(0, cg) * 10000 + ii + max - zz
            syuu(k) = loto(1, cg) * 10000 + ii + max - zz
            syuu(l) = loto(2, cg) * 10000 + ii + max - zz
            syuu(a) = loto(3, cg) * 10000 + ii + max - zz
            syuu(s) = loto(4, cg) * 10000 + ii + max - zz
            syuu(d) = loto(5, cg) * 10000 + ii + max - zz
            tks += 1
            cg += 1
        Loop
        '配列に番号をつける処理成功


        Array.Sort(syuu)

        Dim ij As Integer
        Dim xz As Integer
        Do Until ij >= zz * 6
            ' CInt rounds to nearest, so dividing by 10000 returns the number while the position
            ' part is below 5000.
            xz = CInt(syuu(ij) / 10000)

            Dim ndx As Integer = syuu(ij) - xz * 10000


            Dim ndx2, xz2 As Integer

            If ij > 0 Then
                xz2 = CInt(syuu(ij - 1) / 10000)
                ndx2 = syuu(ij - 1) - xz2 * 10000

                If xz = xz2 Then
                    If saidai < ndx - ndx2 Then
                        saidai = ndx - ndx2
                    End If
                Else
                    ' A new number has begun, so the previous number's last position is measured
                    ' to max, e.g. 100 - 99 = 1.
                    If saidai < max - ndx2 Then
                        saidai = max - ndx2
                    End If
                End If
            End If
            ' A number's first draw is measured from the window's start, max - zz, as keisan does.
            If ok(xz) = 0 And saidai < ndx - (max - zz) Then saidai = ndx - (max - zz)

            ' The check above reads ok before this increment to spot the number's first
            ' appearance.
            ok(xz) += 1
            o2(xz) += 1
            ij += 1
        Loop
        'ok(xz)は当該数字の出現数が入る（1)

        Array.Sort(o2)
        Array.Reverse(o2)

        ' The second dimension takes the largest count; index 0 of each row is left at 0.
        ReDim ss(43, o2(0))
        ReDim o(43)

        Dim ti As Integer
        Dim yy, zzz As Integer

        Do Until ti >= zz * 6
            yy = CInt(syuu(ti) / 10000)
            zzz = syuu(ti) - yy * 10000

            o(yy) += 1

            ' Sorted order fills ss(yy, 1), ss(yy, 2) and on with ascending positions.
            If ok(yy) >= o(yy) Then ss(yy, o(yy)) = zzz

            ti += 1
        Loop

    End Sub

    Private Sub keisan()

        Dim ti, yy, zzz, u1, a As Integer

        ' Rebuilt on each call: one column per number and saidai rows.
        DGV1.Columns.Clear()
        DGV1.Rows.Clear()

        Do Until a >= 43
            a += 1
            Dim clmn As New DataGridViewTextBoxColumn()
            clmn.DataPropertyName = "Column" & a.ToString
            clmn.Name = "Column" & a.ToString
            clmn.HeaderText = "本数字 " & a.ToString
            DGV1.Columns.Add(clmn)
        Loop

        Do Until u1 >= saidai
            DGV1.Rows.Add()
            u1 += 1
        Loop

        ReDim hyou(44, saidai)

        Do Until yy >= 43
            yy += 1
            zzz = 0
            ' One gap per occurrence, the first taken from the window start.
            Do Until zzz >= ok(yy)
                zzz += 1
                If ComboBox1.SelectedIndex = 0 Then
                    ' With every draw taken, ss(yy, 0) is 0 and the window starts at 0, so the
                    ' first gap is the position itself.
                    ti = ss(yy, zzz) - ss(yy, zzz - 1)
                Else
                    Dim hou As Integer
                    If ss(yy, zzz - 1) = 0 Then
                        Select Case ComboBox1.SelectedIndex
                            Case 1 : hou = 5
                            Case 2 : hou = 10
                            Case 3 : hou = 20
                            Case 4 : hou = 30
                            Case 5 : hou = 40
                            Case 6 : hou = 50
                            Case 7 : hou = 100
                            Case 8 : hou = 150
                            Case 9 : hou = 200
                            Case 10 : hou = 300
                        End Select
                        ' In a limited window the first occurrence is measured from the window
                        ' start, the count box's draw less hou.
                        ti = ss(yy, zzz) - (CInt(TextBox1.Text) - hou)
                    Else
                        ti = ss(yy, zzz) - ss(yy, zzz - 1)
                    End If
                End If

                ' Gaps to max are not counted here, so a row reached only by such a gap shows "－"
                ' in every column.
                hyou(yy, ti) += 1
            Loop
        Loop


        Dim aa, bb As Integer

        Dim cnt As Integer

        cnt = 1
        Do Until cnt > 43
            bb = 1
            Do Until bb > saidai
                Dim sc As Integer = hyou(cnt, bb)
                Dim sco As Integer = ok(cnt)
                If sc > 0 Then
                    ' Share of the number's appearances, rounded by CInt: 3 of 8 gives 37.5, shown
                    ' as 38%; sc > 0 means ok(cnt) is at least 1.
                    Dim r As Integer = CInt(sc / sco * 100)
                    DGV1(cnt - 1, bb - 1).Value = sc.ToString & "回(" & r.ToString & "%)"
                Else
                    DGV1(cnt - 1, bb - 1).Value = "－"
                End If
                bb += 1
            Loop

            cnt += 1
        Loop

        ' Runs over every row and every column, whichever are more.
        Do Until aa >= Math.Max(saidai, 43)
            aa += 1

            If aa = 1 Then
                Dim b As New System.Text.StringBuilder("周期" & aa.ToString)
                DGV1.Rows(aa - 1).HeaderCell.Value = b.ToString
            ElseIf aa <= saidai Then
                Dim b As New System.Text.StringBuilder("周期" & aa.ToString)
                DGV1.Rows(aa - 1).HeaderCell.Value = b.ToString
            End If


            If aa < 44 Then
                Dim c As New System.Text.StringBuilder(aa.ToString & " (" & ok(aa).ToString & "回)")
                DGV1.Columns(aa - 1).HeaderCell.Value = c.ToString
            End If
        Loop




    End Sub

    Private Sub jun()
        ' touroku must run first: keisan reads ok, ss and saidai from it.
        Call touroku()
        Call keisan()
    End Sub

    Private Sub suuji()
        If TextBox1.TextLength = 0 Then
            MessageBox.Show("範囲を設定してください。")
            Exit Sub
        End If

        Dim r As Integer = CInt(TextBox1.Text)
        Dim hh As Integer

        ' hh is the number of draws before the window; jun runs only when it is positive, e.g. 20
        ' draws with a 20-draw window gives 0 and a message.
        Select Case ComboBox1.SelectedIndex
            Case 0 : hh = r
            Case 1 : hh = r - 5
            Case 2 : hh = r - 10
            Case 3 : hh = r - 20
            Case 4 : hh = r - 30
            Case 5 : hh = r - 40
            Case 6 : hh = r - 50
            Case 7 : hh = r - 100
            Case 8 : hh = r - 150
            Case 9 : hh = r - 200
            Case 10 : hh = r - 300
        End Select


        If hh > 0 Then
            Call jun()
        Else
            MessageBox.Show("設定回数が不足しています。")
        End If

    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        Call suuji()
    End Sub
    Private Sub textbox1_KeyPress(ByVal sender As System.Object, _
     ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        ' Only digits, backspace and "." get through; the TextChanged handler then settles the
        ' value.
        If ((e.KeyChar < "0"c Or e.KeyChar > "9"c) And _
            e.KeyChar <> vbBack And _
            e.KeyChar <> "."c) Then

            e.Handled = True
        End If
    End Sub

    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        If TextBox1.TextLength > 0 Then
            Dim a As Integer
            ' Keeps the entry a whole number within 0 to saikou; other text, such as a lone ".", is
            ' put back to saikou too.
            If Not Integer.TryParse(TextBox1.Text, a) OrElse a > saikou Then
                TextBox1.Text = saikou
            ElseIf a < 0 Then
                TextBox1.Text = saikou
            End If
        End If
    End Sub

    Private Sub 周期_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        Form1.TopMost = True
    End Sub
End Class
