' Fills Form1's summary grids from the six-number rows held in DGV1, where row 0 is the newest row
' and row 1 the one below it. zensyutuLoad tallies every number into the zensyutu array. The
' saikako methods each take the six numbers of row 0 (saikako12 also uses row 1) and open one
' helper form: 連帯率, 次出率, 周期 or 連続率. Each copies the matching cells of that form's DGV1 into DGV2,
' DGV3, DGV4 or DGV21, closes the form, and stores a combo box's current index in saikakoCMB. The
' helper grids are read only between their Show and Close calls, and their column or row positions
' are the number minus one.
Partial Public Class Form1
    Inherits System.Windows.Forms.Form


    ''' <summary>
    ''' Counts over every DGV1 row except the last one.
    ''' </summary>
    Private Sub zensyutuLoad()
        ' The array runs from 0 to 43, so each number read from DGV1 is used directly as its
        ' index, with no minus one. Column 1 counts the rows holding the number. Column 0 keeps
        ' the 1-based position of the first row below row 0 that holds it, or 0 if there is none.
        ' ReDim rebuilds the array, so both columns start from zero on every call.
        ReDim zensyutu(43, 1)
        Dim X As Integer
        While X < DGV1.Rows.Count - 1
            ' Each Value is turned into text and then converted to Integer implicitly, so an empty
            ' or non-numeric cell throws at this point.
            Dim first As Integer = DGV1(0, X).Value.ToString
            Dim second As Integer = DGV1(1, X).Value.ToString
            Dim third As Integer = DGV1(2, X).Value.ToString
            Dim fourth As Integer = DGV1(3, X).Value.ToString
            Dim fifth As Integer = DGV1(4, X).Value.ToString
            Dim sixth As Integer = DGV1(5, X).Value.ToString
            zensyutu(first, 1) += 1
            zensyutu(second, 1) += 1
            zensyutu(third, 1) += 1
            zensyutu(fourth, 1) += 1
            zensyutu(fifth, 1) += 1
            zensyutu(sixth, 1) += 1
            ' Row 0 is counted in column 1 but skipped here. For example, a number found in rows 0
            ' and 3 ends with zensyutu(n, 0) = 4 and zensyutu(n, 1) = 2.
            If X > 0 Then
                If zensyutu(first, 0) = 0 Then zensyutu(first, 0) = X + 1
                If zensyutu(second, 0) = 0 Then zensyutu(second, 0) = X + 1
                If zensyutu(third, 0) = 0 Then zensyutu(third, 0) = X + 1
                If zensyutu(fourth, 0) = 0 Then zensyutu(fourth, 0) = X + 1
                If zensyutu(fifth, 0) = 0 Then zensyutu(fifth, 0) = X + 1
                If zensyutu(sixth, 0) = 0 Then zensyutu(sixth, 0) = X + 1
            End If
            X += 1
        End While

    End Sub

    ''' <summary>
    ''' Builds a 6 by 6 grid in DGV2 for the six numbers of DGV1 row 0. Cell (column c, row r) is
    ''' the 連帯率 cell at column n(c) - 1 and row n(r) - 1. For a row 0 starting 3, 8, DGV2(1, 0) is
    ''' read from 連帯率.DGV1(7, 2). The diagonal pairs each number with itself.
    ''' </summary>
    Private Sub saikako11()
        Dim n(5) As Integer
        n(0) = DGV1(0, 0).Value.ToString
        n(1) = DGV1(1, 0).Value.ToString
        n(2) = DGV1(2, 0).Value.ToString
        n(3) = DGV1(3, 0).Value.ToString
        n(4) = DGV1(4, 0).Value.ToString
        n(5) = DGV1(5, 0).Value.ToString
        ' The grid is cleared, and a row is added on each pass below, so repeated calls never
        ' stack extra rows.
        DGV2.Rows.Clear()
        連帯率.Show()
        Dim X As Integer
        While X < 6
            DGV2.Rows.Add()
            DGV2(0, X).Value = 連帯率.DGV1(n(0) - 1, n(X) - 1).Value.ToString
            DGV2(1, X).Value = 連帯率.DGV1(n(1) - 1, n(X) - 1).Value.ToString
            DGV2(2, X).Value = 連帯率.DGV1(n(2) - 1, n(X) - 1).Value.ToString
            DGV2(3, X).Value = 連帯率.DGV1(n(3) - 1, n(X) - 1).Value.ToString
            DGV2(4, X).Value = 連帯率.DGV1(n(4) - 1, n(X) - 1).Value.ToString
            DGV2(5, X).Value = 連帯率.DGV1(n(5) - 1, n(X) - 1).Value.ToString
            DGV2.Rows(X).HeaderCell.Value = n(X).ToString
            ' Row and column headers both show the number itself, so the grid reads as number
            ' against number.
            DGV2.Columns(X).HeaderCell.Value = n(X).ToString
            X += 1
        End While
        連帯率.Close()
        ' Stores COB1's current index in slot 1 of saikakoCMB. The other saikako methods fill
        ' slots 2, 3 and 4 in the same way.
        saikakoCMB(1) = COB1.SelectedIndex
    End Sub

    ''' <summary>
    ''' Crosses the numbers of row 0 with those of row 1. DGV3 column c takes its 次出率 column from
    ''' the c-th number of row 0, and DGV3 row r takes its 次出率 row from the r-th number of row 1.
    ''' DGV1 therefore needs at least two rows.
    ''' </summary>
    Private Sub saikako12()
        DGV3.Rows.Clear()
        次出率.Show()
        Dim SI(5) As Integer
        Dim NG(5) As Integer

        ' SI and NG hold zero-based positions (the number minus one). The headers below add the
        ' one back, so they show the numbers themselves.
        SI(0) = DGV1(0, 0).Value.ToString - 1
        SI(1) = DGV1(1, 0).Value.ToString - 1
        SI(2) = DGV1(2, 0).Value.ToString - 1
        SI(3) = DGV1(3, 0).Value.ToString - 1
        SI(4) = DGV1(4, 0).Value.ToString - 1
        SI(5) = DGV1(5, 0).Value.ToString - 1
        NG(0) = DGV1(0, 1).Value.ToString - 1
        NG(1) = DGV1(1, 1).Value.ToString - 1
        NG(2) = DGV1(2, 1).Value.ToString - 1
        NG(3) = DGV1(3, 1).Value.ToString - 1
        NG(4) = DGV1(4, 1).Value.ToString - 1
        NG(5) = DGV1(5, 1).Value.ToString - 1

        ' All six rows are added before any cell is written, because each block below fills one
        ' whole row by its index.
        DGV3.Rows.Add()
        DGV3.Rows.Add()
        DGV3.Rows.Add()
        DGV3.Rows.Add()
        DGV3.Rows.Add()
        DGV3.Rows.Add()

        DGV3(0, 0).Value = 次出率.DGV1(SI(0), NG(0)).Value.ToString
        DGV3(1, 0).Value = 次出率.DGV1(SI(1), NG(0)).Value.ToString
        DGV3(2, 0).Value = 次出率.DGV1(SI(2), NG(0)).Value.ToString
        DGV3(3, 0).Value = 次出率.DGV1(SI(3), NG(0)).Value.ToString
        DGV3(4, 0).Value = 次出率.DGV1(SI(4), NG(0)).Value.ToString
        DGV3(5, 0).Value = 次出率.DGV1(SI(5), NG(0)).Value.ToString

        DGV3(0, 1).Value = 次出率.DGV1(SI(0), NG(1)).Value.ToString
        DGV3(1, 1).Value = 次出率.DGV1(SI(1), NG(1)).Value.ToString
        DGV3(2, 1).Value = 次出率.DGV1(SI(2), NG(1)).Value.ToString
        DGV3(3, 1).Value = 次出率.DGV1(SI(3), NG(1)).Value.ToString
        DGV3(4, 1).Value = 次出率.DGV1(SI(4), NG(1)).Value.ToString
        DGV3(5, 1).Value = 次出率.DGV1(SI(5), NG(1)).Value.ToString


        DGV3(0, 2).Value = 次出率.DGV1(SI(0), NG(2)).Value.ToString
        DGV3(1, 2).Value = 次出率.DGV1(SI(1), NG(2)).Value.ToString
        DGV3(2, 2).Value = 次出率.DGV1(SI(2), NG(2)).Value.ToString
        DGV3(3, 2).Value = 次出率.DGV1(SI(3), NG(2)).Value.ToString
        DGV3(4, 2).Value = 次出率.DGV1(SI(4), NG(2)).Value.ToString
        DGV3(5, 2).Value = 次出率.DGV1(SI(5), NG(2)).Value.ToString

        DGV3(0, 3).Value = 次出率.DGV1(SI(0), NG(3)).Value.ToString
        DGV3(1, 3).Value = 次出率.DGV1(SI(1), NG(3)).Value.ToString
        DGV3(2, 3).Value = 次出率.DGV1(SI(2), NG(3)).Value.ToString
        DGV3(3, 3).Value = 次出率.DGV1(SI(3), NG(3)).Value.ToString
        DGV3(4, 3).Value = 次出率.DGV1(SI(4), NG(3)).Value.ToString
        DGV3(5, 3).Value = 次出率.DGV1(SI(5), NG(3)).Value.ToString

        DGV3(0, 4).Value = 次出率.DGV1(SI(0), NG(4)).Value.ToString
        DGV3(1, 4).Value = 次出率.DGV1(SI(1), NG(4)).Value.ToString
        DGV3(2, 4).Value = 次出率.DGV1(SI(2), NG(4)).Value.ToString
        DGV3(3, 4).Value = 次出率.DGV1(SI(3), NG(4)).Value.ToString
        DGV3(4, 4).Value = 次出率.DGV1(SI(4), NG(4)).Value.ToString
        DGV3(5, 4).Value = 次出率.DGV1(SI(5), NG(4)).Value.ToString

        DGV3(0, 5).Value = 次出率.DGV1(SI(0), NG(5)).Value.ToString
        DGV3(1, 5).Value = 次出率.DGV1(SI(1), NG(5)).Value.ToString
        DGV3(2, 5).Value = 次出率.DGV1(SI(2), NG(5)).Value.ToString
        DGV3(3, 5).Value = 次出率.DGV1(SI(3), NG(5)).Value.ToString
        DGV3(4, 5).Value = 次出率.DGV1(SI(4), NG(5)).Value.ToString
        DGV3(5, 5).Value = 次出率.DGV1(SI(5), NG(5)).Value.ToString

        DGV3.Rows(0).HeaderCell.Value = (NG(0) + 1).ToString
        DGV3.Columns(0).HeaderCell.Value = (SI(0) + 1).ToString
        DGV3.Rows(1).HeaderCell.Value = (NG(1) + 1).ToString
        DGV3.Columns(1).HeaderCell.Value = (SI(1) + 1).ToString
        DGV3.Rows(2).HeaderCell.Value = (NG(2) + 1).ToString
        DGV3.Columns(2).HeaderCell.Value = (SI(2) + 1).ToString
        DGV3.Rows(3).HeaderCell.Value = (NG(3) + 1).ToString
        DGV3.Columns(3).HeaderCell.Value = (SI(3) + 1).ToString
        DGV3.Rows(4).HeaderCell.Value = (NG(4) + 1).ToString
        DGV3.Columns(4).HeaderCell.Value = (SI(4) + 1).ToString
        DGV3.Rows(5).HeaderCell.Value = (NG(5) + 1).ToString
        DGV3.Columns(5).HeaderCell.Value = (SI(5) + 1).ToString


        ' Fills jisyutu(X, k) for X from 0 to 42 with 次出率 column X at row SI(k). Here the latest
        ' number picks the row rather than the column, unlike in DGV3. 次出率.DGV1 must therefore
        ' have at least 43 columns.
        Dim X As Integer
        While X < 43
            jisyutu(X, 0) = 次出率.DGV1(X, SI(0)).Value.ToString
            jisyutu(X, 1) = 次出率.DGV1(X, SI(1)).Value.ToString
            jisyutu(X, 2) = 次出率.DGV1(X, SI(2)).Value.ToString
            jisyutu(X, 3) = 次出率.DGV1(X, SI(3)).Value.ToString
            jisyutu(X, 4) = 次出率.DGV1(X, SI(4)).Value.ToString
            jisyutu(X, 5) = 次出率.DGV1(X, SI(5)).Value.ToString
            X += 1
        End While
        次出率.Close()
        saikakoCMB(2) = COB2.SelectedIndex
    End Sub

    ''' <summary>
    ''' For each number of row 0, finds the last kako column before saikou - 1 that holds it. It
    ''' then writes the gap and the matching 周期 figures into DGV4's three rows.
    ''' </summary>
    Private Sub saikako13()
        Dim n(5) As Integer

        n(0) = DGV1(0, 0).Value.ToString
        n(1) = DGV1(1, 0).Value.ToString
        n(2) = DGV1(2, 0).Value.ToString
        n(3) = DGV1(3, 0).Value.ToString
        n(4) = DGV1(4, 0).Value.ToString
        n(5) = DGV1(5, 0).Value.ToString
        ' PR(k) keeps the highest X whose kako column holds n(k). Because X only grows, a later
        ' match overwrites an earlier one. A number never found keeps 0, which is the same result
        ' as one found only at X = 0.
        Dim PR(5) As Integer
        Dim X, Y As Integer

        While X < saikou - 1
            Dim one, two, three, four, five, six As Integer
            one = kako(0, X)
            two = kako(1, X)
            three = kako(2, X)
            four = kako(3, X)
            five = kako(4, X)
            six = kako(5, X)

            ' Select Case with a list matches when n(0) equals any of the six values. A repeated
            ' value in the kako column still counts as one match.
            Select Case n(0)
                Case one, two, three, four, five, six
                    PR(0) = X
            End Select
            Select Case n(1)
                Case one, two, three, four, five, six
                    PR(1) = X
            End Select
            Select Case n(2)
                Case one, two, three, four, five, six
                    PR(2) = X
            End Select
            Select Case n(3)
                Case one, two, three, four, five, six
                    PR(3) = X
            End Select
            Select Case n(4)
                Case one, two, three, four, five, six
                    PR(4) = X
            End Select
            Select Case n(5)
                Case one, two, three, four, five, six
                    PR(5) = X
            End Select


            X += 1

        End While
        周期.Show()
        ' DGV4 is cleared and given exactly three rows, one for each header set below.
        DGV4.Rows.Clear()
        DGV4.Rows.Add()
        DGV4.Rows.Add()
        DGV4.Rows.Add()
        DGV4.Rows(0).HeaderCell.Value = "周期"
        DGV4.Rows(1).HeaderCell.Value = "出率"
        DGV4.Rows(2).HeaderCell.Value = "周期内"

        While Y < 6
            ' PR never exceeds saikou - 2, so shu is at least 1. For example, saikou = 100 and
            ' PR = 95 give shu = 4, which reads row 3; a short range may have no such row ("－").
            Dim shu As Integer = saikou - PR(Y) - 1

            DGV4.Columns(Y).HeaderCell.Value = (n(Y)).ToString
            DGV4(Y, 0).Value = shu.ToString + "回"
            ' Row 1 reads 周期 column n(Y) - 1 at row shu - 1. For example, with 10 rows in 周期 and
            ' shu = 12, the cell shows "－" instead of reading past the end.
            DGV4(Y, 1).Value = If(shu > 周期.DGV1.Rows.Count, "－", 周期.DGV1(n(Y) - 1, shu - 1).Value.ToString)

            Dim L As Integer = 0
            Dim i As Integer
            Dim kaisu As Integer = 0
            Dim matiwariai As Integer = 0

            ' Sums 周期 rows 0 to shu - 1, those there are, for this number. Each cell is expected to
            ' look like "3回(12%)": the count comes before 回 and the percent sits between "(" and
            ' "%". Cells of zero or one character are skipped.
            While L < shu And L < 周期.DGV1.Rows.Count
                Dim str As String = 周期.DGV1(n(Y) - 1, L).Value.ToString
                If str.Length > 1 Then
                    Dim st() As String = str.Split("回")
                    Dim l2 As Integer = st(0).ToString
                    kaisu += l2

                    Dim st2() As String = str.Split("(")
                    Dim st3() As String = st2(1).Split("%")
                    Dim l3 As Integer = st3(0).ToString
                    matiwariai += l3

                End If
                L += 1
            End While
            ' The percents are added as plain numbers, so their sum is capped at 100 before
            ' display. kaisu is left uncapped.
            If matiwariai > 100 Then matiwariai = 100
            DGV4(Y, 2).Value = (kaisu.ToString + "回(" + matiwariai.ToString + "%)")

            Y += 1
        End While
        周期.Close()
        saikakoCMB(3) = COB3.SelectedIndex
    End Sub

    ''' <summary>
    ''' Measures, for each number of row 0, how many rows in a row from the top contain it. It then
    ''' copies that number's column of 連続率 beneath it.
    ''' </summary>
    Private Sub saikako21()
        DGV21.Rows.Clear()
        連続率.Show()
        Dim first As Integer = DGV1(0, 0).Value.ToString
        Dim second As Integer = DGV1(1, 0).Value.ToString
        Dim third As Integer = DGV1(2, 0).Value.ToString
        Dim fourth As Integer = DGV1(3, 0).Value.ToString
        Dim fifth As Integer = DGV1(4, 0).Value.ToString
        Dim sixth As Integer = DGV1(5, 0).Value.ToString
        DGV21.Rows.Add()
        DGV21.Rows(0).HeaderCell.Value = "現在"
        Dim kyou = True
        ' Each counter starts at 1 for row 0 and rises only while X equals it, so it stops for
        ' good at the first row that lacks the number. For example, a number present in rows 0, 1
        ' and 2 but not in row 3 ends with a counter of 3. The loop ends after the first row in
        ' which no counter rose.
        Dim X As Integer = 1
        Dim firstren As Integer = 1
        Dim secondren As Integer = 1
        Dim thirdren As Integer = 1
        Dim fourthren As Integer = 1
        Dim fifthren As Integer = 1
        Dim sixthren As Integer = 1
        While kyou
            kyou = False
            Dim fir As Integer = DGV1(0, X).Value.ToString
            Dim sec As Integer = DGV1(1, X).Value.ToString
            Dim thi As Integer = DGV1(2, X).Value.ToString
            Dim fou As Integer = DGV1(3, X).Value.ToString
            Dim fif As Integer = DGV1(4, X).Value.ToString
            Dim six As Integer = DGV1(5, X).Value.ToString
            Select Case (first)
                Case fir, sec, thi, fou, fif, six
                    ' The colon puts both statements inside the single-line If, so kyou is set
                    ' only when the counter actually rises.
                    If X = firstren Then firstren += 1 : kyou = True
            End Select
            Select Case (second)
                Case fir, sec, thi, fou, fif, six
                    If X = secondren Then secondren += 1 : kyou = True
            End Select
            Select Case (third)
                Case fir, sec, thi, fou, fif, six
                    If X = thirdren Then thirdren += 1 : kyou = True
            End Select
            Select Case (fourth)
                Case fir, sec, thi, fou, fif, six
                    If X = fourthren Then fourthren += 1 : kyou = True
            End Select
            Select Case (fifth)
                Case fir, sec, thi, fou, fif, six
                    If X = fifthren Then fifthren += 1 : kyou = True
            End Select
            Select Case (sixth)
                Case fir, sec, thi, fou, fif, six
                    If X = sixthren Then sixthren += 1 : kyou = True
            End Select

            X += 1
        End While
        ' A counter of 1 means the number is absent from row 1. Any higher value is shown as that
        ' many 連続中.
        If firstren = 1 Then
            DGV21(0, 0).Value = "非連続"

        Else
            DGV21(0, 0).Value = firstren.ToString + "連続中"

        End If
        DGV21.Columns(0).HeaderCell.Value = first.ToString
        If secondren = 1 Then
            DGV21(1, 0).Value = "非連続"


        Else
            DGV21(1, 0).Value = secondren.ToString + "連続中"

        End If
        DGV21.Columns(1).HeaderCell.Value = second.ToString
        If thirdren = 1 Then
            DGV21(2, 0).Value = "非連続"

        Else
            DGV21(2, 0).Value = thirdren.ToString + "連続中"

        End If
        DGV21.Columns(2).HeaderCell.Value = third.ToString
        If fourthren = 1 Then
            DGV21(3, 0).Value = "非連続"

        Else
            DGV21(3, 0).Value = fourthren.ToString + "連続中"

        End If
        DGV21.Columns(3).HeaderCell.Value = fourth.ToString
        If fifthren = 1 Then
            DGV21(4, 0).Value = "非連続"

        Else
            DGV21(4, 0).Value = fifthren.ToString + "連続中"

        End If
        DGV21.Columns(4).HeaderCell.Value = fifth.ToString
        If sixthren = 1 Then
            DGV21(5, 0).Value = "非連続"

        Else
            DGV21(5, 0).Value = sixthren.ToString + "連続中"

        End If
        DGV21.Columns(5).HeaderCell.Value = sixth.ToString

        ' DGV21 row i takes 連続率 row i - 1. Row 0 keeps the current streak, and rows 1 to CO hold
        ' one 連続率 row each. Because i is raised before use, row 1 becomes the 非連続 row, and row 2
        ' onward is labelled by its own index.
        Dim CO As Integer = 連続率.DGV1.Rows.Count
        Dim i As Integer
        While i < CO
            i += 1
            DGV21.Rows.Add()
            If i = 1 Then
                DGV21.Rows(i).HeaderCell.Value = "非連続"

            Else
                DGV21.Rows(i).HeaderCell.Value = i.ToString + "連続"

            End If
            ' The column is again the number minus one, so the six columns here line up with the
            ' six headers set above.
            DGV21(0, i).Value = 連続率.DGV1(first - 1, i - 1).Value.ToString
            DGV21(1, i).Value = 連続率.DGV1(second - 1, i - 1).Value.ToString
            DGV21(2, i).Value = 連続率.DGV1(third - 1, i - 1).Value.ToString
            DGV21(3, i).Value = 連続率.DGV1(fourth - 1, i - 1).Value.ToString
            DGV21(4, i).Value = 連続率.DGV1(fifth - 1, i - 1).Value.ToString
            DGV21(5, i).Value = 連続率.DGV1(sixth - 1, i - 1).Value.ToString

        End While
        連続率.Close()
        saikakoCMB(4) = COB4.SelectedIndex



    End Sub
End Class
