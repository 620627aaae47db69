' Builds a follow-on table for the numbers 1 to 43 from the draw history in data\loto.dat: how
' often each number appeared in the draw right after a draw holding a given number. touroku reads
' the draws into loto and fills hyou over a range taken from TextBox1 (draw count, at most saikou)
' and ComboBox1 (how many recent transitions). keisan then shows hyou as a 43×43 grid of counts
' and percentages. sort instead lists each number's followers by rank, with rows ordered by how
' often the number itself appeared. Load takes its range from Form1, draws the plain grid and
' gives Form1 a copy of hyou.
Option Strict On
Option Explicit On

Imports System.IO
Imports System.Text

Public Class 次出率
    ''' <summary>
    ''' Returns the folder of the running assembly, so the data path below is built relative to the
    ''' program's own location.
    ''' </summary>
    Public Shared Function GetAppPath() As String
        Return System.IO.Path.GetDirectoryName( _
           System.Reflection.Assembly.GetExecutingAssembly().Location)
    End Function
    Public lotod As String = GetAppPath() & "\data\loto.dat"
    ''' <summary>
    ''' Highest usable draw count, copied from Form1; it sizes loto and is the upper limit for
    ''' TextBox1.
    ''' </summary>
    Public saikou As Integer
    ''' <summary>
    ''' loto(k, d) holds the k-th of six numbers (k = 0 to 5) of draw d, with d counted from the
    ''' first data line of the file; touroku re-dimensions it before each read.
    ''' </summary>
    Public loto(1, 1) As Integer
    ''' <summary>
    ''' hyou(a, b) counts how often number a appeared in the draw after a draw that held b. Row 44
    ''' keeps, per b, how many counted earlier draws held b, and is the divisor for every
    ''' percentage.
    ''' </summary>
    Public hyou(44, 43) As Integer

    Private Sub 次出率_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The combo index chosen here decides the transition window in touroku. If FindStringExact
        ' finds no match it gives -1, no Case matches, hani stays 0 and the table comes out empty.
        If Form1.sec = False Then
            If Form1.ysoukeisann = True Then
                ComboBox1.SelectedIndex = ComboBox1.FindStringExact(Form1.CB1Hani())
            ElseIf Form1.ysoukeisann = False Then
                ComboBox1.SelectedIndex = Form1.COB2.SelectedIndex
            End If
        Else
            ComboBox1.SelectedIndex = Form1.secNo
        End If
        ' sai must run before jun, because touroku reads saikou and TextBox1.
        sai()
        jun()
        ' Form1 gets its own copy of the table built at load; in this form only Load assigns it,
        ' so the button-driven recalculations do not reach Form1.
        Form1.jisyutuhyou = CType(hyou.Clone, Integer(,))
        If Form1.LoadMost = True Then
            Me.WindowState = FormWindowState.Normal
            Me.MinimumSize = New Size(480, 480)
            Me.Size = New Size(480, 480)
        End If
        Me.TopMost = True
    End Sub
    Private Sub sai()
        ' saikou is set before TextBox1.Text because the TextChanged handler clamps against
        ' saikou; on the first load the order matters, as a zero limit would reset the text to 0.
        saikou = Form1.saikou
        TextBox1.Text = CStr(saikou)
        Dim i As Integer
        For i = 0 To 42
            hyou(0, i) = i + 1
        Next
    End Sub
    Private Sub touroku()
        ' Room for saikou + 1 draws, indices 0 to saikou.
        ReDim loto(5, saikou)
        ' The file is decoded with code page 932 (Shift-JIS).
        Dim sr As New System.IO.StreamReader(lotod, System.Text.Encoding.GetEncoding(932))
        Dim aa As Integer
        aa = 0
        Do While sr.Peek() > -1
            Dim loto1 As String = sr.ReadLine()
            ' On the first pass a second line is read, so the file's first line is skipped as a
            ' header.
            If aa = 0 Then
                loto1 = sr.ReadLine()
            End If
            Dim data As String = loto1
            Dim spd As String() = data.Split(","c)
            ' Field 0 of each line is not used; fields 1 to 6 are the six numbers, which must lie
            ' in 1 to 43 to index hyou.
            loto(0, aa) = CInt(spd(1))
            loto(1, aa) = CInt(spd(2))
            loto(2, aa) = CInt(spd(3))
            loto(3, aa) = CInt(spd(4))
            loto(4, aa) = CInt(spd(5))
            loto(5, aa) = CInt(spd(6))
            aa += 1
        Loop
        sr.Close()
        Dim i, hani, hikaku, aite As Integer
        ' Re-dimensioning zeroes every count, so each call starts from an empty table.
        ReDim hyou(44, 43)
        aite = CInt(TextBox1.Text)
        ' Index 0 (全て) takes every transition up to aite; the other indexes take the last 5 to 300
        ' transitions.
        Select Case ComboBox1.SelectedIndex
            Case 0
                hani = aite - 1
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
        ' Example: aite=100 with 10回 gives hikaku=90. The loop then counts the pairs (89→90)
        ' through (98→99). With 全て, hani is aite - 1, so the pairs run from (0→1) to
        ' (aite-2→aite-1), the last draw of the count.
        hikaku = aite - hani
        For i = 0 To hani - 1
            ' hikaku only grows, so this guard acts on the first pass only; it keeps hikaku - 1
            ' from going below draw 0 when hani equals aite.
            If hikaku = 0 Then hikaku = 1
            ' Each of the 36 lines below pairs one number of draw hikaku with one number of draw
            ' hikaku - 1, so a single transition adds 36 counts.
            hyou(loto(0, hikaku), loto(0, hikaku - 1)) = hyou(loto(0, hikaku), loto(0, hikaku - 1)) + 1
            hyou(loto(0, hikaku), loto(1, hikaku - 1)) = hyou(loto(0, hikaku), loto(1, hikaku - 1)) + 1
            hyou(loto(0, hikaku), loto(2, hikaku - 1)) = hyou(loto(0, hikaku), loto(2, hikaku - 1)) + 1
            hyou(loto(0, hikaku), loto(3, hikaku - 1)) = hyou(loto(0, hikaku), loto(3, hikaku - 1)) + 1
            hyou(loto(0, hikaku), loto(4, hikaku - 1)) = hyou(loto(0, hikaku), loto(4, hikaku - 1)) + 1
            hyou(loto(0, hikaku), loto(5, hikaku - 1)) = hyou(loto(0, hikaku), loto(5, hikaku - 1)) + 1
            hyou(loto(1, hikaku), loto(0, hikaku - 1)) = hyou(loto(1, hikaku), loto(0, hikaku - 1)) + 1
            hyou(loto(1, hikaku), loto(1, hikaku - 1)) = hyou(loto(1, hikaku), loto(1, hikaku - 1)) + 1
            hyou(loto(1, hikaku), loto(2, hikaku - 1)) = hyou(loto(1, hikaku), loto(2, hikaku - 1)) + 1
            hyou(loto(1, hikaku), loto(3, hikaku - 1)) = hyou(loto(1, hikaku), loto(3, hikaku - 1)) + 1
            hyou(loto(1, hikaku), loto(4, hikaku - 1)) = hyou(loto(1, hikaku), loto(4, hikaku - 1)) + 1
            hyou(loto(1, hikaku), loto(5, hikaku - 1)) = hyou(loto(1, hikaku), loto(5, hikaku - 1)) + 1
            hyou(loto(2, hikaku), loto(0, hikaku - 1)) = hyou(loto(2, hikaku), loto(0, hikaku - 1)) + 1
            hyou(loto(2, hikaku), loto(1, hikaku - 1)) = hyou(loto(2, hikaku), loto(1, hikaku - 1)) + 1
            hyou(loto(2, hikaku), loto(2, hikaku - 1)) = hyou(loto(2, hikaku), loto(2, hikaku - 1)) + 1
            hyou(loto(2, hikaku), loto(3, hikaku - 1)) = hyou(loto(2, hikaku), loto(3, hikaku - 1)) + 1
            hyou(loto(2, hikaku), loto(4, hikaku - 1)) = hyou(loto(2, hikaku), loto(4, hikaku - 1)) + 1
            hyou(loto(2, hikaku), loto(5, hikaku - 1)) = hyou(loto(2, hikaku), loto(5, hikaku - 1)) + 1
            hyou(loto(3, hikaku), loto(0, hikaku - 1)) = hyou(loto(3, hikaku), loto(0, hikaku - 1)) + 1
            hyou(loto(3, hikaku), loto(1, hikaku - 1)) = hyou(loto(3, hikaku), loto(1, hikaku - 1)) + 1
            hyou(loto(3, hikaku), loto(2, hikaku - 1)) = hyou(loto(3, hikaku), loto(2, hikaku - 1)) + 1
            hyou(loto(3, hikaku), loto(3, hikaku - 1)) = hyou(loto(3, hikaku), loto(3, hikaku - 1)) + 1
            hyou(loto(3, hikaku), loto(4, hikaku - 1)) = hyou(loto(3, hikaku), loto(4, hikaku - 1)) + 1
            hyou(loto(3, hikaku), loto(5, hikaku - 1)) = hyou(loto(3, hikaku), loto(5, hikaku - 1)) + 1
            hyou(loto(4, hikaku), loto(0, hikaku - 1)) = hyou(loto(4, hikaku), loto(0, hikaku - 1)) + 1
            hyou(loto(4, hikaku), loto(1, hikaku - 1)) = hyou(loto(4, hikaku), loto(1, hikaku - 1)) + 1
            hyou(loto(4, hikaku), loto(2, hikaku - 1)) = hyou(loto(4, hikaku), loto(2, hikaku - 1)) + 1
            hyou(loto(4, hikaku), loto(3, hikaku - 1)) = hyou(loto(4, hikaku), loto(3, hikaku - 1)) + 1
            hyou(loto(4, hikaku), loto(4, hikaku - 1)) = hyou(loto(4, hikaku), loto(4, hikaku - 1)) + 1
            hyou(loto(4, hikaku), loto(5, hikaku - 1)) = hyou(loto(4, hikaku), loto(5, hikaku - 1)) + 1
            hyou(loto(5, hikaku), loto(0, hikaku - 1)) = hyou(loto(5, hikaku), loto(0, hikaku - 1)) + 1
            hyou(loto(5, hikaku), loto(1, hikaku - 1)) = hyou(loto(5, hikaku), loto(1, hikaku - 1)) + 1
            hyou(loto(5, hikaku), loto(2, hikaku - 1)) = hyou(loto(5, hikaku), loto(2, hikaku - 1)) + 1
            hyou(loto(5, hikaku), loto(3, hikaku - 1)) = hyou(loto(5, hikaku), loto(3, hikaku - 1)) + 1
            hyou(loto(5, hikaku), loto(4, hikaku - 1)) = hyou(loto(5, hikaku), loto(4, hikaku - 1)) + 1
            hyou(loto(5, hikaku), loto(5, hikaku - 1)) = hyou(loto(5, hikaku), loto(5, hikaku - 1)) + 1
            ' Each number of the earlier draw is counted once per transition, whatever follows it.
            hyou(44, loto(0, hikaku - 1)) = hyou(44, loto(0, hikaku - 1)) + 1
            hyou(44, loto(1, hikaku - 1)) = hyou(44, loto(1, hikaku - 1)) + 1
            hyou(44, loto(2, hikaku - 1)) = hyou(44, loto(2, hikaku - 1)) + 1
            hyou(44, loto(3, hikaku - 1)) = hyou(44, loto(3, hikaku - 1)) + 1
            hyou(44, loto(4, hikaku - 1)) = hyou(44, loto(4, hikaku - 1)) + 1
            hyou(44, loto(5, hikaku - 1)) = hyou(44, loto(5, hikaku - 1)) + 1
            hikaku = hikaku + 1
        Next
    End Sub
    ''' <summary>
    ''' Rebuilds the grid with 43 columns. Row r is the earlier number and column c the next number;
    ''' each cell shows hyou(c, r) and its share of hyou(44, r).
    ''' </summary>
    Private Sub keisan()
        DGV1.Columns.Clear()
        Dim column As Integer = 0
        For column = 1 To 43
            Dim col As New DataGridViewTextBoxColumn()
            col.DataPropertyName = "Column" + column.ToString()
            col.Name = "Column" + column.ToString()
            col.HeaderText = "本数字 " + column.ToString()
            DGV1.Columns.Add(col)
        Next
        Dim v1, v2, row, zenkai, bangou As Integer
        Dim column1 As Integer = 0
        While (row < 43)
            DGV1.Rows.Add()
            row = row + 1
            While (column1 < 43)
                column1 = column1 + 1
                ' The count index is (next, earlier), while the grid cell is (column = next, row =
                ' earlier), hence the offset by one in DGV1 below.
                v1 = hyou(column1, row)
                v2 = hyou(44, row)
                If v1 = 0 Then
                    zenkai = 0
                Else
                    ' Example: v1 = 3 and v2 = 20 give 15%. Whenever v1 is above 0, v2 is as well,
                    ' because both rise in the same transition.
                    zenkai = CInt(v1 / v2 * 100)
                End If
                ' A cell shows "－" both for no count and for a count whose percentage rounds to 0.
                If zenkai = 0 Then
                    DGV1(column1 - 1, row - 1).Value = "－"
                Else
                    DGV1(column1 - 1, row - 1).Value = v1.ToString() & "回 (" & zenkai.ToString() & "%)"
                End If

            End While
            column1 = 0
        End While
        bangou = 0
        While (bangou < 43)
            bangou = bangou + 1
            ' Row and column headers of the same number show the same total from row 44.
            Dim sb As New StringBuilder(bangou.ToString() & " (" & hyou(44, bangou).ToString() & "回)")
            Dim sb2 As New StringBuilder(bangou.ToString() & " (" & hyou(44, bangou).ToString() & "回)")
            DGV1.Rows(bangou - 1).HeaderCell.Value = sb.ToString
            DGV1.Columns(bangou - 1).HeaderCell.Value = sb2.ToString
        End While
    End Sub
    ''' <summary>
    ''' Recalculates the table and shows it as the plain count grid.
    ''' </summary>
    Private Sub jun()
        touroku()
        keisan()
    End Sub
    ''' <summary>
    ''' Checks the range before jun runs: hikaku must be above 0, so touroku never reads draws
    ''' before index 0.
    ''' </summary>
    Private Sub suuji()
        If TextBox1.TextLength = 0 Then
            MessageBox.Show("範囲を設定してください。")
        Else
            Dim aa, hikaku As Integer
            aa = CInt(TextBox1.Text)
            ' The index is shifted down by one, so case -1 is 全て, case 0 is the 05回 entry, case 1
            ' is 10回, and so on.
            Select Case ComboBox1.SelectedIndex - 1
                Case -1
                    hikaku = aa
                Case 0
                    hikaku = aa - 5
                Case 1
                    hikaku = aa - 10
                Case 2
                    hikaku = aa - 20
                Case 3
                    hikaku = aa - 30
                Case 4
                    hikaku = aa - 40
                Case 5
                    hikaku = aa - 50
                Case 6
                    hikaku = aa - 100
                Case 7
                    hikaku = aa - 150
                Case 8
                    hikaku = aa - 200
                Case 9
                    hikaku = aa - 300
            End Select
            ' Example: TextBox1 = 8 with 10回 gives hikaku = -2, so the message is shown and the
            ' table is left unchanged.
            If hikaku > 0 Then
                jun()
            Else
                MessageBox.Show("設定回数が不足しています。")
            End If
        End If
    End Sub
    ''' <summary>
    ''' Button1 and Button3 both recalculate the plain grid.
    ''' </summary>
    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        suuji()
    End Sub
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        suuji()
    End Sub
    ''' <summary>
    ''' Shows the ranking view. Rows list the numbers by how often they appeared in the earlier
    ''' draw, most frequent first. Each row lists that number's followers by count, highest first.
    ''' </summary>
    Private Sub sort()
        DGV1.Columns.Clear()
        Dim column As Integer = 0
        For column = 1 To 43
            Dim col As New DataGridViewTextBoxColumn()
            col.DataPropertyName = "Column" + column.ToString()
            col.Name = "Column" + column.ToString()
            col.HeaderText = "本数字 " + column.ToString()
            DGV1.Columns.Add(col)
        Next
        Dim row As Integer = 0
        Dim setab(42) As Integer
        While (row < 43)
            row = row + 1
            Dim v1, v2 As Integer
            v1 = hyou(44, row)
            ' Packs count and number into one key so that sorting moves the number with its count.
            ' Example: number 7 seen 12 times gives 1207.
            v2 = CInt(v1 * 100) + row
            setab(row - 1) = v2
        End While
        ' Sorting ascending and reversing gives descending order; when counts tie, the higher
        ' number comes first.
        Array.Sort(setab)
        Array.Reverse(setab)
        Dim hanteika, hantei, column1 As Integer
        row = 0
        column = 0
        column1 = 0
        Dim eqab As String

        While (row < 43)
            ' CInt rounds rather than truncates, but the remainder is at most 43, so the fraction
            ' stays below 0.5 and rounding down is certain. Example: 1207 / 100 = 12.07 gives 12,
            ' and 1207 - 1200 = 7.
            hantei = CInt(setab(row) / 100)
            hanteika = setab(row) - (hantei * 100)
            DGV1.Rows.Add()
            row = row + 1
            Dim seta(42) As Integer
            Dim v1, v2 As Integer
            ' If this number never appeared, v1 is 0, but then every follower count is 0 too, so
            ' the division below never runs.
            v1 = hyou(44, hanteika)
            While (column < 43)
                column = column + 1
                v2 = hyou(column, hanteika)
                ' The same packing with a factor of 1000: count 5 for number 31 gives 5031.
                seta(column - 1) = (v2) * 1000 + column
            End While
            column = 0
            Array.Sort(seta)
            Array.Reverse(seta)
            Dim hantei2, hantei3, zenkai As Integer
            While (column1 < 43)
                ' As above, the number is at most 43, well under 500, so CInt rounds the quotient
                ' down to the count.
                hantei2 = CInt(seta(column1) / 1000)
                hantei3 = seta(column1) - (hantei2 * 1000)
                column1 = column1 + 1
                If hantei2 = 0 Then
                    zenkai = 0
                Else
                    zenkai = CInt(hantei2 / v1 * 100)
                End If
                DGV1(column1 - 1, row - 1).Value = hantei3.ToString() & vbCrLf & " (" & hantei2.ToString() & "回" & zenkai.ToString() & "%)"
            End While
            ' The row header shows the number and its rank by appearance count.
            eqab = hanteika.ToString() & " (" & row.ToString() & "位)"
            DGV1.Rows(row - 1).HeaderCell.Value = eqab
            column1 = 0
        End While
        Dim bangou As Integer = 0
        While (bangou < 43)
            bangou = bangou + 1
            Dim eqc As String = "次出第 " & bangou.ToString() & " 位"
            If bangou = 1 Then
            Else
                eqc = "第 " & bangou.ToString() & " 位"
            End If
            DGV1.Columns(bangou - 1).HeaderCell.Value = eqc
        End While
    End Sub
    ''' <summary>
    ''' Recalculates the table and shows it in the ranking layout.
    ''' </summary>
    Private Sub juni()
        touroku()
        sort()
    End Sub
    ''' <summary>
    ''' Same range check as suuji, but the Select Case uses the combo index as it is.
    ''' </summary>
    Private Sub suuji2()
        If TextBox1.TextLength = 0 Then
            MessageBox.Show("範囲を設定してください。")
        Else
            Dim aa, hikaku As Integer
            aa = CInt(TextBox1.Text)
            ' These cases are not shifted. Index 0 is 全て.
            Select Case ComboBox1.SelectedIndex
                Case 0
                    hikaku = aa
                Case 1
                    hikaku = aa - 5
                Case 2
                    hikaku = aa - 10
                Case 3
                    hikaku = aa - 20
                Case 4
                    hikaku = aa - 30
                Case 5
                    hikaku = aa - 40
                Case 6
                    hikaku = aa - 50
                Case 7
                    hikaku = aa - 100
                Case 8
                    hikaku = aa - 150
                Case 9
                    hikaku = aa - 200
                Case 10
                    hikaku = aa - 300
            End Select
            If hikaku > 0 Then
                juni()
            Else
                MessageBox.Show("設定回数が不足しています。")
            End If
        End If
    End Sub
    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        suuji2()

    End Sub

    ''' <summary>
    ''' Only digits, backspace and the period get through. A period then makes the parse in
    ''' TextChanged fail, so the text is reset to saikou.
    ''' </summary>
    Private Sub textbox1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress
        'テンキーに限らない
        If (e.KeyChar < "0"c Or e.KeyChar > "9"c) And e.KeyChar <> vbBack And e.KeyChar <> "."c Then
            e.Handled = True
        End If
    End Sub

    ''' <summary>
    ''' Keeps TextBox1 between 0 and saikou: text that is not a whole number, or is out of range, is
    ''' replaced by saikou. An empty box is left alone, and suuji and suuji2 report it.
    ''' </summary>
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        If TextBox1.TextLength > 0 Then
            Dim retu As Integer
            If Not Integer.TryParse(TextBox1.Text, retu) OrElse retu > saikou Then
                TextBox1.Text = CStr(saikou)
            ElseIf retu < 0 Then
                TextBox1.Text = CStr(saikou)
            End If
        End If
    End Sub

    ''' <summary>
    ''' Sets Form1 to stay on top when this window closes, since Load put this window on top.
    ''' </summary>
    Private Sub 次出率_FormClosed(ByVal sender As Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles Me.FormClosed
        Form1.TopMost = True
    End Sub
End Class
