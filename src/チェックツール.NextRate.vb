Imports System.IO

Partial Public Class チェックツール
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Writes Form1's current figures to a UTF-8 text file: one header line, then the sections 連帯率,
    ''' 次出率, 周期 and 最新周期, each a heading line followed by comma-separated data lines. Every read
    ''' cell goes through Value.ToString, so each position read here in DGV1 to DGV4 and DGV32 must
    ''' hold a value. An empty cell (Nothing) stops the export with an exception before the file is
    ''' closed.
    ''' </summary>
    Private Sub Button8_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button8.Click

        ' The suggested file name is one past Form1.saikou. For example, 1500 gives
        ' "1501回_最新集計データ".
        SFD1.FileName = (Form1.saikou + 1).ToString + "回_最新集計データ"
        ' If the dialog is cancelled, nothing is written and no file is created.
        Dim DR As DialogResult = SFD1.ShowDialog()


        If DR = DialogResult.OK Then
            Dim FN As String = SFD1.FileName
            ' False truncates an existing file of the same name. Code page 65001 is UTF-8, the
            ' encoding the other readers and writers in this class also use.
            Dim SW As New StreamWriter(FN, False, System.Text.Encoding.GetEncoding(65001))


            ' The first line holds the row count of DGV1 plus columns 0–6 of its first row.
            SW.WriteLine(Form1.DGV1.Rows.Count.ToString + "回," + Form1.DGV1.Item(0, 0).Value.ToString + "," + Form1.DGV1.Item(1, 0).Value.ToString + "," + Form1.DGV1.Item(2, 0).Value.ToString + "," + Form1.DGV1.Item(3, 0).Value.ToString + "," + Form1.DGV1.Item(4, 0).Value.ToString + "," + Form1.DGV1.Item(5, 0).Value.ToString + "," + Form1.DGV1.Item(6, 0).Value.ToString)

            ' Each section heading is a line by itself, so anything that reads this file must skip
            ' it before the data lines that follow.
            SW.WriteLine("連帯率")
            ' Each pair-rate line is labelled with one value from DGV1's first row. It then lists
            ' DGV2 columns 0–5 of the row with the same index.
            SW.WriteLine(Form1.DGV1.Item(0, 0).Value.ToString + ":," + Form1.DGV2.Item(0, 0).Value.ToString + "," + Form1.DGV2.Item(1, 0).Value.ToString + "," + Form1.DGV2.Item(2, 0).Value.ToString + "," + Form1.DGV2.Item(3, 0).Value.ToString + "," + Form1.DGV2.Item(4, 0).Value.ToString + "," + Form1.DGV2.Item(5, 0).Value.ToString)
            SW.WriteLine(Form1.DGV1.Item(1, 0).Value.ToString + ":," + Form1.DGV2.Item(0, 1).Value.ToString + "," + Form1.DGV2.Item(1, 1).Value.ToString + "," + Form1.DGV2.Item(2, 1).Value.ToString + "," + Form1.DGV2.Item(3, 1).Value.ToString + "," + Form1.DGV2.Item(4, 1).Value.ToString + "," + Form1.DGV2.Item(5, 1).Value.ToString)
            SW.WriteLine(Form1.DGV1.Item(2, 0).Value.ToString + ":," + Form1.DGV2.Item(0, 2).Value.ToString + "," + Form1.DGV2.Item(1, 2).Value.ToString + "," + Form1.DGV2.Item(2, 2).Value.ToString + "," + Form1.DGV2.Item(3, 2).Value.ToString + "," + Form1.DGV2.Item(4, 2).Value.ToString + "," + Form1.DGV2.Item(5, 2).Value.ToString)
            SW.WriteLine(Form1.DGV1.Item(3, 0).Value.ToString + ":," + Form1.DGV2.Item(0, 3).Value.ToString + "," + Form1.DGV2.Item(1, 3).Value.ToString + "," + Form1.DGV2.Item(2, 3).Value.ToString + "," + Form1.DGV2.Item(3, 3).Value.ToString + "," + Form1.DGV2.Item(4, 3).Value.ToString + "," + Form1.DGV2.Item(5, 3).Value.ToString)
            SW.WriteLine(Form1.DGV1.Item(4, 0).Value.ToString + ":," + Form1.DGV2.Item(0, 4).Value.ToString + "," + Form1.DGV2.Item(1, 4).Value.ToString + "," + Form1.DGV2.Item(2, 4).Value.ToString + "," + Form1.DGV2.Item(3, 4).Value.ToString + "," + Form1.DGV2.Item(4, 4).Value.ToString + "," + Form1.DGV2.Item(5, 4).Value.ToString)
            SW.WriteLine(Form1.DGV1.Item(5, 0).Value.ToString + ":," + Form1.DGV2.Item(0, 5).Value.ToString + "," + Form1.DGV2.Item(1, 5).Value.ToString + "," + Form1.DGV2.Item(2, 5).Value.ToString + "," + Form1.DGV2.Item(3, 5).Value.ToString + "," + Form1.DGV2.Item(4, 5).Value.ToString + "," + Form1.DGV2.Item(5, 5).Value.ToString)

            SW.WriteLine("次出率")
            ' The follow-up-rate lines take their labels from DGV1's second row and their values
            ' from DGV3.
            SW.WriteLine(Form1.DGV1.Item(0, 1).Value.ToString + ":," + Form1.DGV3.Item(0, 0).Value.ToString + "," + Form1.DGV3.Item(1, 0).Value.ToString + "," + Form1.DGV3.Item(2, 0).Value.ToString + "," + Form1.DGV3.Item(3, 0).Value.ToString + "," + Form1.DGV3.Item(4, 0).Value.ToString + "," + Form1.DGV3.Item(5, 0).Value.ToString)
            SW.WriteLine(Form1.DGV1.Item(1, 1).Value.ToString + ":," + Form1.DGV3.Item(0, 1).Value.ToString + "," + Form1.DGV3.Item(1, 1).Value.ToString + "," + Form1.DGV3.Item(2, 1).Value.ToString + "," + Form1.DGV3.Item(3, 1).Value.ToString + "," + Form1.DGV3.Item(4, 1).Value.ToString + "," + Form1.DGV3.Item(5, 1).Value.ToString)
            SW.WriteLine(Form1.DGV1.Item(2, 1).Value.ToString + ":," + Form1.DGV3.Item(0, 2).Value.ToString + "," + Form1.DGV3.Item(1, 2).Value.ToString + "," + Form1.DGV3.Item(2, 2).Value.ToString + "," + Form1.DGV3.Item(3, 2).Value.ToString + "," + Form1.DGV3.Item(4, 2).Value.ToString + "," + Form1.DGV3.Item(5, 2).Value.ToString)
            SW.WriteLine(Form1.DGV1.Item(3, 1).Value.ToString + ":," + Form1.DGV3.Item(0, 3).Value.ToString + "," + Form1.DGV3.Item(1, 3).Value.ToString + "," + Form1.DGV3.Item(2, 3).Value.ToString + "," + Form1.DGV3.Item(3, 3).Value.ToString + "," + Form1.DGV3.Item(4, 3).Value.ToString + "," + Form1.DGV3.Item(5, 3).Value.ToString)
            SW.WriteLine(Form1.DGV1.Item(4, 1).Value.ToString + ":," + Form1.DGV3.Item(0, 4).Value.ToString + "," + Form1.DGV3.Item(1, 4).Value.ToString + "," + Form1.DGV3.Item(2, 4).Value.ToString + "," + Form1.DGV3.Item(3, 4).Value.ToString + "," + Form1.DGV3.Item(4, 4).Value.ToString + "," + Form1.DGV3.Item(5, 4).Value.ToString)
            SW.WriteLine(Form1.DGV1.Item(5, 1).Value.ToString + ":," + Form1.DGV3.Item(0, 5).Value.ToString + "," + Form1.DGV3.Item(1, 5).Value.ToString + "," + Form1.DGV3.Item(2, 5).Value.ToString + "," + Form1.DGV3.Item(3, 5).Value.ToString + "," + Form1.DGV3.Item(4, 5).Value.ToString + "," + Form1.DGV3.Item(5, 5).Value.ToString)

            SW.WriteLine("周期")
            ' The three 周期 lines use fixed labels instead of DGV1 values, and take DGV4 rows 0, 1
            ' and 2 across columns 0–5.
            SW.WriteLine("周期:," + Form1.DGV4.Item(0, 0).Value.ToString + "," + Form1.DGV4.Item(1, 0).Value.ToString + "," + Form1.DGV4.Item(2, 0).Value.ToString + "," + Form1.DGV4.Item(3, 0).Value.ToString + "," + Form1.DGV4.Item(4, 0).Value.ToString + "," + Form1.DGV4.Item(5, 0).Value.ToString)
            SW.WriteLine("出率:," + Form1.DGV4.Item(0, 1).Value.ToString + "," + Form1.DGV4.Item(1, 1).Value.ToString + "," + Form1.DGV4.Item(2, 1).Value.ToString + "," + Form1.DGV4.Item(3, 1).Value.ToString + "," + Form1.DGV4.Item(4, 1).Value.ToString + "," + Form1.DGV4.Item(5, 1).Value.ToString)
            SW.WriteLine("周期内:," + Form1.DGV4.Item(0, 2).Value.ToString + "," + Form1.DGV4.Item(1, 2).Value.ToString + "," + Form1.DGV4.Item(2, 2).Value.ToString + "," + Form1.DGV4.Item(3, 2).Value.ToString + "," + Form1.DGV4.Item(4, 2).Value.ToString + "," + Form1.DGV4.Item(5, 2).Value.ToString)

            SW.WriteLine("最新周期")
            ' DGV32 is read across five columns, while the other grids are read across six.
            SW.WriteLine("前非出現回:," + Form1.DGV32.Item(0, 0).Value.ToString + "," + Form1.DGV32.Item(1, 0).Value.ToString + "," + Form1.DGV32.Item(2, 0).Value.ToString + "," + Form1.DGV32.Item(3, 0).Value.ToString + "," + Form1.DGV32.Item(4, 0).Value.ToString)
            SW.WriteLine("非出現回数:," + Form1.DGV32.Item(0, 1).Value.ToString + "," + Form1.DGV32.Item(1, 1).Value.ToString + "," + Form1.DGV32.Item(2, 1).Value.ToString + "," + Form1.DGV32.Item(3, 1).Value.ToString + "," + Form1.DGV32.Item(4, 1).Value.ToString)
            SW.WriteLine("非出現率:," + Form1.DGV32.Item(0, 2).Value.ToString + "," + Form1.DGV32.Item(1, 2).Value.ToString + "," + Form1.DGV32.Item(2, 2).Value.ToString + "," + Form1.DGV32.Item(3, 2).Value.ToString + "," + Form1.DGV32.Item(4, 2).Value.ToString)
            SW.WriteLine("次出現率:," + Form1.DGV32.Item(0, 3).Value.ToString + "," + Form1.DGV32.Item(1, 3).Value.ToString + "," + Form1.DGV32.Item(2, 3).Value.ToString + "," + Form1.DGV32.Item(3, 3).Value.ToString + "," + Form1.DGV32.Item(4, 3).Value.ToString)


            ' Closing flushes the buffered lines; until this runs, the file on disk may be
            ' incomplete.
            SW.Close()
        End If

    End Sub


    ''' <summary>
    ''' Scores each of the 43 candidate numbers by adding its follow-up percentages from 次出率.DGV1
    ''' over the six numbers in Form1.DGV1's first row. It then shows the ten highest scorers in
    ''' TextBox1 and the ten lowest in TextBox5. 次出率 is shown first so its grid is available, and it
    ''' stays open afterwards.
    ''' </summary>
    Private Sub Button9_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button9.Click

        Dim i As Integer
        Dim j As Integer

        ' Each slot packs two values: the candidate number (1–43) in the last two decimal digits
        ' and its summed rate in the hundreds. Sorting the packed integers therefore orders
        ' candidates by score, with ties going to the lower number first.
        Dim RS(42) As Integer
        ' Seeding each slot with its own number puts the candidate in the low two digits before
        ' any score is added. For example, slot 6 starts at 7.
        For k = 0 To 42
            RS(k) = k + 1
        Next

        次出率.Show()
        ' Each drawn number picks a row of 次出率.DGV1 at index number−1, so every value must be from
        ' 1 up to that grid's row count.
        Dim Jba(5) As Integer
        Jba(0) = CInt(Form1.DGV1.Item(0, 0).Value.ToString)
        Jba(1) = CInt(Form1.DGV1.Item(1, 0).Value.ToString)
        Jba(2) = CInt(Form1.DGV1.Item(2, 0).Value.ToString)
        Jba(3) = CInt(Form1.DGV1.Item(3, 0).Value.ToString)
        Jba(4) = CInt(Form1.DGV1.Item(4, 0).Value.ToString)
        Jba(5) = CInt(Form1.DGV1.Item(5, 0).Value.ToString)

        ' Column j of 次出率.DGV1 belongs to candidate j+1, which matches slot j of RS; the grid
        ' needs at least 43 columns.
        For i = 0 To 5
            For j = 0 To 42
                ' Each cell holds a value shaped like "...(NN%...", or "－" for a pair at 0%,
                ' read as "(0%)" as saikako32 reads these cells.
                Dim jit = 次出率.DGV1.Item(j, Jba(i) - 1).Value.ToString.Replace("－", "(0%)")
                ' Secsp(1) is the text after the first "(", so a cell with no "(" fails here. The
                ' text before the first "%" must then convert to an integer.
                Dim Secsp = jit.Split("(")
                Dim Threesp = Secsp(1).Split("%")
                Dim jit2 As Integer = CInt(Threesp(0))
                ' This adds the whole-number percentage found between "(" and "%" in the cell. For
                ' example, number 7 with rates summing to 15 becomes 15*100+7 = 1507.
                RS(j) = RS(j) + jit2 * 100
            Next
        Next

        ' Because the candidate part is at most 43, it never reaches the hundreds. The sort
        ' therefore orders by summed score first and by candidate number only within equal scores.
        Array.Sort(RS)

        Dim UraD1(9) As Integer
        ' "/" divides as floating point and CInt rounds to the nearest integer. The remainder part
        ' is at most 43, so the fraction is at most .43 and always rounds down. For example,
        ' 1543/100 = 15.43 gives 15, which recovers the score.
        UraD1(0) = CInt(RS(42) / 100)
        UraD1(1) = CInt(RS(41) / 100)
        UraD1(2) = CInt(RS(40) / 100)
        UraD1(3) = CInt(RS(39) / 100)
        UraD1(4) = CInt(RS(38) / 100)
        UraD1(5) = CInt(RS(37) / 100)
        UraD1(6) = CInt(RS(36) / 100)
        UraD1(7) = CInt(RS(35) / 100)
        UraD1(8) = CInt(RS(34) / 100)
        UraD1(9) = CInt(RS(33) / 100)

        ' Subtracting score*100 recovers the candidate number. For example, 1507-1500 = 7, shown
        ' as "07". The ten highest-scoring numbers come first, starting from the end of the sorted
        ' array.
        TextBox1.Text = (RS(42) - UraD1(0) * 100).ToString("00") + "," + (RS(41) - UraD1(1) * 100).ToString("00") + "," + (RS(40) - UraD1(2) * 100).ToString("00") + "," + (RS(39) - UraD1(3) * 100).ToString("00") + "," + (RS(38) - UraD1(4) * 100).ToString("00") + "," + (RS(37) - UraD1(5) * 100).ToString("00") + "," + (RS(36) - UraD1(6) * 100).ToString("00") + "," + (RS(35) - UraD1(7) * 100).ToString("00") + "," + (RS(34) - UraD1(8) * 100).ToString("00") + "," + (RS(33) - UraD1(9) * 100).ToString("00")

        'ここから出現率の低い数字組
        Dim UraD2(9) As Integer
        ' The ten lowest-scoring numbers start from the front of the sorted array.
        UraD2(0) = CInt(RS(0) / 100)
        UraD2(1) = CInt(RS(1) / 100)
        UraD2(2) = CInt(RS(2) / 100)
        UraD2(3) = CInt(RS(3) / 100)
        UraD2(4) = CInt(RS(4) / 100)
        UraD2(5) = CInt(RS(5) / 100)
        UraD2(6) = CInt(RS(6) / 100)
        UraD2(7) = CInt(RS(7) / 100)
        UraD2(8) = CInt(RS(8) / 100)
        UraD2(9) = CInt(RS(9) / 100)

        ' The ten lowest scorers are listed from lowest upward, in the same two-digit,
        ' comma-joined form as TextBox1.
        TextBox5.Text = (RS(0) - UraD2(0) * 100).ToString("00") + "," + (RS(1) - UraD2(1) * 100).ToString("00") + "," + (RS(2) - UraD2(2) * 100).ToString("00") + "," + (RS(3) - UraD2(3) * 100).ToString("00") + "," + (RS(4) - UraD2(4) * 100).ToString("00") + "," + (RS(5) - UraD2(5) * 100).ToString("00") + "," + (RS(6) - UraD2(6) * 100).ToString("00") + "," + (RS(7) - UraD2(7) * 100).ToString("00") + "," + (RS(8) - UraD2(8) * 100).ToString("00") + "," + (RS(9) - UraD2(9) * 100).ToString("00")

    End Sub

    ''' <summary>
    ''' Writes six lines, one per number in Form1.DGV1's first row, each holding the 43
    ''' parenthesised entries of that number's row in 次出率.DGV1. 次出率 is shown first so its grid can
    ''' be read. It is closed at the end whether the file was saved or the dialog was cancelled.
    ''' </summary>
    Private Sub Button11_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button11.Click

        Dim i As Integer
        Dim j As Integer

        次出率.Show()
        ' The suggested name uses the same one-past-saikou number as Button8's export, with a
        ' different suffix.
        SFD1.FileName = (Form1.saikou + 1).ToString + "回_最新次出データ"
        Dim DR As DialogResult = SFD1.ShowDialog()

        If DR = DialogResult.OK Then
            Dim FN As String = SFD1.FileName
            Dim SW As New StreamWriter(FN, False, System.Text.Encoding.GetEncoding(65001))

            Dim KAZU(6) As String
            KAZU(0) = Form1.DGV1.Item(0, 0).Value.ToString
            KAZU(1) = Form1.DGV1.Item(1, 0).Value.ToString
            KAZU(2) = Form1.DGV1.Item(2, 0).Value.ToString
            KAZU(3) = Form1.DGV1.Item(3, 0).Value.ToString
            KAZU(4) = Form1.DGV1.Item(4, 0).Value.ToString
            KAZU(5) = Form1.DGV1.Item(5, 0).Value.ToString
            KAZU(6) = Form1.DGV1.Item(6, 0).Value.ToString

            Dim Jba2(5) As Integer
            ' Multiplying the text by 1 makes VB convert it to a number, and CInt turns the result
            ' into the integer used as a row key. Text that is not numeric raises an exception
            ' here.
            Jba2(0) = CInt(KAZU(0) * 1)
            Jba2(1) = CInt(KAZU(1) * 1)
            Jba2(2) = CInt(KAZU(2) * 1)
            Jba2(3) = CInt(KAZU(3) * 1)
            Jba2(4) = CInt(KAZU(4) * 1)
            Jba2(5) = CInt(KAZU(5) * 1)

            ' Haks(i) builds the output line for the i-th drawn number, one entry per column of
            ' 次出率.DGV1.
            Dim Haks(5) As String

            For i = 0 To 5
                For j = 0 To 42
                    ' In this export, number n is looked up at row n-1. Each cell's text between
                    ' "(" and ")" is kept; "－" is a pair at 0% and is written "0%".
                    Dim jit = 次出率.DGV1.Item(j, Jba2(i) - 1).Value.ToString.Replace("－", "(0%)")
                    Dim Secsp = jit.Split("(")
                    ' Unlike Button9, which splits at "%", this splits at ")". The percent sign is
                    ' therefore kept: "(12%)" yields "12%", and a "－" cell yields "0%".
                    Dim Threesp = Secsp(1).Split(")")
                    ' The first column starts the line without a leading comma, and later columns
                    ' are appended after one. The line ends up as 43 values joined by 42 commas.
                    If j = 0 Then
                        Haks(i) = Threesp(0)
                    Else
                        Haks(i) = Haks(i) + "," + Threesp(0)
                    End If

                Next
            Next


            ' The file gets one line per drawn number, each with 43 comma-separated values in
            ' column order.
            SW.WriteLine(Haks(0))
            SW.WriteLine(Haks(1))
            SW.WriteLine(Haks(2))
            SW.WriteLine(Haks(3))
            SW.WriteLine(Haks(4))
            SW.WriteLine(Haks(5))

            ' Closing flushes the six lines to disk; the file is not complete until this runs.
            SW.Close()
        End If
        次出率.Close()

    End Sub

End Class
