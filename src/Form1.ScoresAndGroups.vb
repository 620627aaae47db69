' Works out per-number and per-group statistics for numbers 1 to 43 and fills Form1's grids with
' them. saikako22 turns the row positions in DGV1 into a concentration score and a rank in DGV22.
' saikako3 turns runs of "0" and non-"0" cells in DGV31 into counts and rates in DGV32. saikako32
' combines the DGV22 rank row, DGV32 row 3, DGV21 text and the Tar weights into one packed score
' per number in osusume, so it needs both of the others to have run first. The check box handlers
' keep CHBox in step with the ticks, and the TextBox1 handlers keep its text a whole number no
' larger than a fixed cap.
Option Explicit On
Imports System.Text
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Ranks each number by how early its first five appearances come in DGV1, then writes a -10 to
    ''' 10 concentration score and a rank for it into two new rows of DGV22.
    ''' </summary>
    Private Sub saikako22()

        ' HTArray(n, 0 to 4) hold the row indices of the first five rows that contain number n,
        ' and HTArray(n, 5) counts how many are stored. Every cell value must lie between 0 and 43
        ' or the index goes out of range.
        Dim HTArray(43, 5) As Integer
        Dim I As Integer
        For I = 0 To saikou - 1
            ' The cell text is converted to Integer implicitly, so text that is not a number
            ' throws here.
            Dim num1 As Integer = DGV1(0, I).Value.ToString
            Dim num2 As Integer = DGV1(1, I).Value.ToString
            Dim num3 As Integer = DGV1(2, I).Value.ToString
            Dim num4 As Integer = DGV1(3, I).Value.ToString
            Dim num5 As Integer = DGV1(4, I).Value.ToString
            Dim num6 As Integer = DGV1(5, I).Value.ToString

            ' Rows are scanned in order, so only the five lowest row indices are kept. Later
            ' appearances are dropped once the count reaches 5.
            If HTArray(num1, 5) < 5 Then

                Dim RNum1 As Integer = HTArray(num1, 5)
                HTArray(num1, RNum1) = I
                HTArray(num1, 5) = HTArray(num1, 5) + 1


            End If

            If HTArray(num2, 5) < 5 Then

                Dim RNum2 As Integer = HTArray(num2, 5)
                HTArray(num2, RNum2) = I
                HTArray(num2, 5) = HTArray(num2, 5) + 1


            End If

            If HTArray(num3, 5) < 5 Then

                Dim RNum3 As Integer = HTArray(num3, 5)
                HTArray(num3, RNum3) = I
                HTArray(num3, 5) = HTArray(num3, 5) + 1


            End If

            If HTArray(num4, 5) < 5 Then

                Dim RNum4 As Integer = HTArray(num4, 5)
                HTArray(num4, RNum4) = I
                HTArray(num4, 5) = HTArray(num4, 5) + 1


            End If

            If HTArray(num5, 5) < 5 Then

                Dim RNum5 As Integer = HTArray(num5, 5)
                HTArray(num5, RNum5) = I
                HTArray(num5, 5) = HTArray(num5, 5) + 1


            End If

            If HTArray(num6, 5) < 5 Then

                Dim RNum6 As Integer = HTArray(num6, 5)
                HTArray(num6, RNum6) = I
                HTArray(num6, 5) = HTArray(num6, 5) + 1


            End If
        Next


        Dim TarArray(42) As Integer
        For J As Integer = 0 To 42
            ' Slots that were never filled stay 0, which is the same as row index 0. A number seen
            ' only in rows 2 and 9 therefore sums to 11, lower than a number seen five times.
            TarArray(J) = HTArray(J + 1, 0) + HTArray(J + 1, 1) + HTArray(J + 1, 2) + HTArray(J + 1, 3) + HTArray(J + 1, 4)

            ' Each call appends 43 columns, Column1 to Column43, and column J shows number J+1.
            Dim addheight = New DataGridViewTextBoxColumn()
            addheight.DataPropertyName = "Column" + (J + 1).ToString
            addheight.Name = "Column" + (J + 1).ToString
            addheight.HeaderText = (J + 1).ToString
            DGV22.Columns.Add(addheight)
        Next
        ' Sorting only serves to find the smallest and largest sums. The loop below works out the
        ' per-number sums again from HTArray.
        Array.Sort(TarArray)

        Dim Sho As Integer = TarArray(0)
        Dim Dai As Integer = TarArray(42)
        Dim heikin As Double = (Dai + Sho) / 2
        ' Rnum stretches the distance from the midpoint so the extreme sums land on plus or minus
        ' 10. With Sho 20 and Dai 120, heikin is 70 and Rnum is 0.2.
        Dim Rnum As Double = 10 / ((Dai - Sho) / 2)

        DGV22.Rows.Add()
        DGV22.Rows.Add()
        DGV22.Rows(0).HeaderCell.Value = "集中度"
        DGV22.Rows(1).HeaderCell.Value = "順位"
        Dim SaikaArray(42) As Integer
        For J = 0 To 42

            Dim Tarhara As Integer = HTArray(J + 1, 0) + HTArray(J + 1, 1) + HTArray(J + 1, 2) + HTArray(J + 1, 3) + HTArray(J + 1, 4)
            Dim Hantei As Double
            Dim Goukei As Integer

            ' Sums below the midpoint score positive and sums above it score negative. Assigning
            ' to the Integer Goukei rounds the value, so Hantei keeps one decimal. Tarhara 40
            ' gives (70-40)*0.2*10 = 60, which is 6.0, and Tarhara 95 gives 25*0.2*10 = 50, which
            ' is -5.0.
            Select Case Tarhara
                Case Is < heikin
                    Goukei = (heikin - Tarhara) * Rnum * 10
                    Hantei = Goukei / 10
                Case Is > heikin
                    Goukei = (Tarhara - heikin) * Rnum * 10
                    Hantei = Goukei / 10 * -1
                Case Is = heikin
                    Hantei = 0
            End Select

            DGV22(J, 0).Value = Hantei.ToString

            ' A one-character result such as "6" becomes "6.0". "-5" and "10" have two characters,
            ' so they are left as they are.
            If DGV22(J, 0).Value.ToString.Count = 1 Then DGV22(J, 0).Value = DGV22(J, 0).Value.ToString + ".0"


            ' Packing the sum above the number index lets one sort order the numbers by sum, with
            ' ties going to the lower number first. J stays below 100, so the two parts never
            ' overlap.
            SaikaArray(J) = Tarhara * 100 + J
        Next

        Array.Sort(SaikaArray)

        For J = 0 To 42

            ' The / here is floating division and CInt rounds to the nearest whole number. J is at
            ' most 42, so the fraction stays below .5 and A comes back as the sum: 3705 gives
            ' 37.05, so A is 37 and B is 5.
            Dim A As Integer = CInt(SaikaArray(J) / 100)
            Dim B As Integer = SaikaArray(J) - A * 100
            ' The smallest sum gets "1位". The cell holds a StringBuilder, so readers take its text
            ' with ToString, as saikako32 does.
            Dim sb As New StringBuilder((J + 1).ToString + "位")
            DGV22(B, 1).Value = sb
        Next
    End Sub
    ''' <summary>
    ''' Builds one score per number 1 to 43 from several factors and stores it in osusume. Ticked
    ''' numbers in DGV1's first row draw on DGV21, other ticked numbers draw on jisyutuhyou,
    ''' zensyutu and syuukihyou, and every number adds a band rate from DGV32.
    ''' </summary>
    Private Sub saikako32()

        ' Row 0 of DGV1 supplies six numbers that are scored by a separate branch from all the
        ' others.
        Dim TarA As Integer = DGV1(0, 0).Value.ToString
        Dim TarB As Integer = DGV1(1, 0).Value.ToString
        Dim TarC As Integer = DGV1(2, 0).Value.ToString
        Dim TarD As Integer = DGV1(3, 0).Value.ToString
        Dim TarE As Integer = DGV1(4, 0).Value.ToString
        Dim TarF As Integer = DGV1(5, 0).Value.ToString
        Dim bunsi As Integer
        Dim bunbo As Double
        Dim percent As String
        Dim Kosuu As Double
        Dim Shutu As Double
        Dim Kako As Double

        ' The implicit conversion relies on TextBox1_TextChanged keeping the text a whole number.
        Dim osusumesuu As Integer = TextBox1.Text
        For I = 1 To 43
            ' Each number starts from zero factors; an unticked number keeps them.
            Kosuu = 0 : bunbo = 0 : Shutu = 0 : Kako = 0
            If CHBox(I) = True Then

                Select Case I
                    Case TarA, TarB, TarC, TarD, TarE, TarF
                        Dim Adress As Integer
                        Select Case I
                            Case TarA
                                Adress = 0
                            Case TarB
                                Adress = 1
                            Case TarC
                                Adress = 2
                            Case TarD
                                Adress = 3
                            Case TarE
                                Adress = 4
                            Case TarF
                                Adress = 5
                        End Select

                        percent = DGV21(Adress, 0).Value.ToString
                        ' Any text other than "非連続" must start with a single digit, which is
                        ' converted to bunsi and selects DGV21 row bunsi+1.
                        Select Case percent
                            Case "非連続"
                                bunsi = 1
                            Case Else
                                bunsi = percent.Substring(0, 1)
                        End Select
                        Dim perValue As Integer = 0
                        ' If that row does not exist, perValue stays 0.
                        If DGV21.Rows.Count > bunsi + 1 Then
                            Dim PerSB = New StringBuilder(DGV21(Adress, bunsi + 1).Value.ToString)

                            If PerSB.ToString.Length > 1 Then
                                ' Text such as "…(35%)" splits to "35%)" and then to "35", giving
                                ' perValue 35. Text of one character or less is skipped and leaves
                                ' 0.
                                Dim UU() As String = PerSB.ToString.Split("(")
                                Dim PerVU() As String = UU(1).Split("%")
                                perValue = PerVU(0)
                            End If
                        End If
                        ' With perValue 35 and Tar(47) 5, Kosuu is 40/100*2 = 0.8.
                        Kosuu = (perValue + Tar(47)) / 100 * 2
                        bunbo = 0
                    Case Else
                        If CHBox(47) = True Then

                            Dim sho_A As Integer = jisyutuhyou(TarA, I)
                            Dim sho_B As Integer = jisyutuhyou(TarB, I)
                            Dim sho_C As Integer = jisyutuhyou(TarC, I)
                            Dim sho_D As Integer = jisyutuhyou(TarD, I)
                            Dim sho_E As Integer = jisyutuhyou(TarE, I)
                            Dim sho_F As Integer = jisyutuhyou(TarF, I)
                            Dim zen As Integer = zensyutu(I, 1)

                            ' Each of the six numbers' jisyutuhyou values is expressed as a
                            ' percentage of zensyutu(I, 1).
                            Dim percent1 As Double = sho_A / zen * 100
                            Dim percent2 As Double = sho_B / zen * 100
                            Dim percent3 As Double = sho_C / zen * 100
                            Dim percent4 As Double = sho_D / zen * 100
                            Dim percent5 As Double = sho_E / zen * 100
                            Dim percent6 As Double = sho_F / zen * 100

                            ' The product is rounded to Integer, and keta is 10 raised to its
                            ' digit count, so suisi/keta lies between 0.1 and just under 1 for a
                            ' positive product and is 0 for 0. For example, 4500 gives keta 10000,
                            ' so the term is 0.45*2 = 0.9.
                            Dim suisi As Integer = percent1 * percent2 * percent3 * percent4 * percent5 * percent6
                            Dim keta As Integer = Math.Pow(10, suisi.ToString.Length)

                            Kosuu = 0
                            bunbo = (suisi / keta * 2) + (Tar(47) * 0.1)
                        Else
                            ' -100 lowers the sum by 10000 after the final scaling, which pushes
                            ' the score strongly toward a negative value.
                            bunbo = -100
                        End If

                End Select

                Dim Islow As Integer = 0
                Dim Iscount As Integer = 0

                Select Case I
                    Case TarA, TarB, TarC, TarD, TarE, TarF
                        Iscount = 0
                    Case Else
                        ' Adds syuukihyou(I, k) for k from 0 up to zensyutu(I, 0) - 1. The six
                        ' row-0 numbers skip this and keep Iscount at 0.
                        While Islow < zensyutu(I, 0)

                            Dim Count As Integer = syuukihyou(I, Islow)
                            Iscount = Iscount + Count
                            Islow += 1
                        End While
                End Select
                Dim Kaisu As Integer = zensyutu(I, 1)

                Shutu = (Iscount / Kaisu) + (Tar(46) * 0.1)
                ' Reads the rank row that saikako22 wrote, so saikako22 must have filled DGV22
                ' first. "12位" gives 43 - 12 = 31, so Kako is 31/43*2, about 1.44, plus
                ' Tar(48)*0.1.
                Dim sb = New StringBuilder(DGV22(I - 1, 1).Value.ToString)
                Dim VU() As String = sb.ToString.Split("位")
                Dim sho As Integer = 43 - VU(0)
                Kako = (sho / 43 * 2) + (Tar(48) * 0.1)
            End If

            ' Only the row-0 branch sets Kosuu, so a positive Kosuu fixes Shutu at 1 in place of
            ' its Tar(46) term.
            If Kosuu > 0 Then
                Shutu = 1
            End If

            Dim PER As String
            ' Numbers map to DGV32 columns in bands of ten, with 41 to 43 sharing the fifth
            ' column. The row-3 rate read here is written by saikako3, which must have run first.
            Select Case I
                Case 1 To 10
                    PER = DGV32(0, 3).Value.ToString
                Case 11 To 20
                    PER = DGV32(1, 3).Value.ToString
                Case 21 To 30
                    PER = DGV32(2, 3).Value.ToString
                Case 31 To 40
                    PER = DGV32(3, 3).Value.ToString
                Case 41 To 43
                    PER = DGV32(4, 3).Value.ToString
            End Select

            Dim KakuVU() As String = PER.Split("%")
            ' Dividing the rate by 50 and rounding gives a whole bonus. "62.5%" gives 1.25, so 1,
            ' while "75.0%" gives 1.5, which rounds to the even value 2. Rates from 0% to 100%
            ' give 0, 1 or 2.
            Dim KAKU As Integer = KakuVU(0).ToString / 50
            ' Multiplying by 100 keeps two decimals inside the Integer. Kosuu 0, bunbo 0.9, Shutu
            ' 0.6, Kako 1.44 and KAKU 1 give 3.94, so Goukei is 394.
            Dim Goukei As Integer = ((Kosuu + (bunbo + Shutu) + Kako + KAKU) * 100)
            ' A score of 523 for number 7 gives 52307, so sorting osusume keeps each number
            ' attached to its score. A negative score takes the number off, -523 giving -52307, as
            ' B18 reads it back.
            osusume(I - 1) = If(Goukei < 0, (Goukei * 100) - I, (Goukei * 100) + I)
        Next

    End Sub
    ''' <summary>
    ''' Reads the five columns of DGV31 as sequences of "0" and non-"0" cells and appends four rows
    ''' of counts and rates to DGV32. Its row 3 feeds saikako32.
    ''' </summary>
    Private Sub saikako3()
        Dim JISU(4) As Integer
        Dim Kako As Integer = 1
        Dim nextpercentA, nextpercentB, nextpercentC, nextpercentD, nextpercentE As Double
        Dim nonpercentA, nonpercentB, nonpercentC, nonpercentD, nonpercentE As Double
        Dim nonJISU(4) As Integer
        ' zennonsyutu(g, k) is the length of the non-"0" run ending at row saikou-1-k, counted
        ' from the bottom row upward, and is 0 where the cell is "0".
        Dim zennonsyutu(4, saikou - 1) As Integer
        ' The second index of endedRuns is a run length, and room is made for lengths 0 to 100.
        Dim endedRuns(4, 100) As Integer
        While Kako < DGV31.Rows.Count
            Dim i = 0
            While i < 5
                ' Until column i meets its first "0", JISU counts the non-"0" rows. After that
                ' only nonJISU grows. Cells "3", "1", "0", "2" give JISU 2 and nonJISU 1.
                If nonJISU(i) = 0 Then
                    If DGV31(i, Kako).Value.ToString = "0" Then
                        nonJISU(i) += 1
                    Else
                        JISU(i) += 1
                    End If
                Else
                    If DGV31(i, Kako).Value.ToString = "0" Then
                        nonJISU(i) += 1
                    End If
                End If

                ' Kako 1 reads row saikou-1, so the scan runs upward from the bottom.
                ' DGV31.Rows.Count must not exceed saikou+1, or the row index drops below 0.
                If DGV31(i, saikou - Kako).Value.ToString = "0" Then
                    zennonsyutu(i, Kako - 1) = 0
                ElseIf Kako = 1 Then
                    zennonsyutu(i, Kako - 1) = 1
                Else
                    zennonsyutu(i, Kako - 1) = zennonsyutu(i, Kako - 2) + 1
                End If
                i += 1
            End While
            Kako += 1
        End While


        ' After the loop, Kako equals DGV31.Rows.Count. The rate therefore divides the "0" count
        ' from row 1 onward by the full row count: 8 zeros over 40 rows is 0.2.
        nextpercentA = nonJISU(0) / Kako
        nextpercentB = nonJISU(1) / Kako
        nextpercentC = nonJISU(2) / Kako
        nextpercentD = nonJISU(3) / Kako
        nextpercentE = nonJISU(4) / Kako

        Dim x As Integer = 0
        While x < saikou
            ' endedRuns(g, n) counts runs of n nonzero rows that ended at a "0" row. An n of 0
            ' records a "0" directly after another "0".
            If x > 0 Then
                If zennonsyutu(0, x) = 0 Then
                    endedRuns(0, zennonsyutu(0, x - 1)) += 1
                End If
            End If
            x += 1
        End While
        ' The next four loops repeat the run count for columns 1 to 4.
        Dim x1 As Integer = 0
        While x1 < saikou
            If x1 > 0 Then
                If zennonsyutu(1, x1) = 0 Then
                    endedRuns(1, zennonsyutu(1, x1 - 1)) += 1
                End If
            End If
            x1 += 1
        End While
        Dim x2 As Integer = 0
        While x2 < saikou
            If x2 > 0 Then
                If zennonsyutu(2, x2) = 0 Then
                    endedRuns(2, zennonsyutu(2, x2 - 1)) += 1
                End If
            End If
            x2 += 1
        End While
        Dim x3 As Integer = 0
        While x3 < saikou
            If x3 > 0 Then
                If zennonsyutu(3, x3) = 0 Then
                    endedRuns(3, zennonsyutu(3, x3 - 1)) += 1
                End If
            End If
            x3 += 1
        End While
        Dim x4 As Integer = 0
        While x4 < saikou
            If x4 > 0 Then
                If zennonsyutu(4, x4) = 0 Then
                    endedRuns(4, zennonsyutu(4, x4 - 1)) += 1
                End If
            End If
            x4 += 1
        End While

        Dim xc(4) As Integer
        Dim nonsum(4) As Integer

        ' xc is increased before it is used, so run lengths 1 to JISU+2 are summed, each weighted
        ' by its length, and length 0 is left out. JISU 2 covers lengths 1 to 4.
        While xc(0) < JISU(0) + 2
            xc(0) += 1
            nonsum(0) += endedRuns(0, xc(0)) * xc(0)
        End While
        While xc(1) < JISU(1) + 2
            xc(1) += 1
            nonsum(1) += endedRuns(1, xc(1)) * xc(1)
        End While
        While xc(2) < JISU(2) + 2
            xc(2) += 1
            nonsum(2) += endedRuns(2, xc(2)) * xc(2)
        End While
        While xc(3) < JISU(3) + 2
            xc(3) += 1
            nonsum(3) += endedRuns(3, xc(3)) * xc(3)
        End While
        While xc(4) < JISU(4) + 2
            xc(4) += 1
            nonsum(4) += endedRuns(4, xc(4)) * xc(4)
        End While

        ' nonsum counts the non-"0" rows that fell in those short runs. The rest of saikou, after
        ' also removing the zeros, becomes the rate. The fifth column is further scaled by 10/3,
        ' so it can go past 100%.
        nonpercentA = (saikou - nonJISU(0) - nonsum(0)) / saikou
        nonpercentB = (saikou - nonJISU(1) - nonsum(1)) / saikou
        nonpercentC = (saikou - nonJISU(2) - nonsum(2)) / saikou
        nonpercentD = (saikou - nonJISU(3) - nonsum(3)) / saikou
        nonpercentE = (saikou - nonJISU(4) - nonsum(4)) / saikou * 10 / 3

        ' The custom format "0回" prints the number followed by 回, and row 0 shows JISU+1.
        DGV32.Rows.Add(
                          (JISU(0) + 1).ToString("0回"),
                          (JISU(1) + 1).ToString("0回"),
                          (JISU(2) + 1).ToString("0回"),
                          (JISU(3) + 1).ToString("0回"),
                          (JISU(4) + 1).ToString("0回"))
        DGV32.Rows.Add(
                  nonJISU(0).ToString("0回"),
                  nonJISU(1).ToString("0回"),
                  nonJISU(2).ToString("0回"),
                  nonJISU(3).ToString("0回"),
                  nonJISU(4).ToString("0回"))
        ' The "0.0%" format multiplies by 100, so 0.2 prints as "20.0%". saikako32 reads row 3
        ' back by splitting on "%".
        DGV32.Rows.Add(
                  nextpercentA.ToString("0.0%"),
                  nextpercentB.ToString("0.0%"),
                  nextpercentC.ToString("0.0%"),
                  nextpercentD.ToString("0.0%"),
                  nextpercentE.ToString("0.0%"))
        DGV32.Rows.Add(
                  nonpercentA.ToString("0.0%"),
                  nonpercentB.ToString("0.0%"),
                  nonpercentC.ToString("0.0%"),
                  nonpercentD.ToString("0.0%"),
                  nonpercentE.ToString("0.0%"))

        ' The cell text is compared with 0 as a number, so it must be numeric. A "0" in row 0 sets
        ' row 0 to "0回" and replaces row 3 with 1 minus the "0" rate.
        If DGV31(0, 0).Value.ToString = 0 Then
            DGV32(0, 0).Value = "0回"
            DGV32(0, 3).Value = (1 - nextpercentA).ToString("0.0%")
        End If
        If DGV31(1, 0).Value.ToString = 0 Then
            DGV32(1, 0).Value = "0回"
            DGV32(1, 3).Value = (1 - nextpercentB).ToString("0.0%")
        End If
        If DGV31(2, 0).Value.ToString = 0 Then
            DGV32(2, 0).Value = "0回"
            DGV32(2, 3).Value = (1 - nextpercentC).ToString("0.0%")
        End If
        If DGV31(3, 0).Value.ToString = 0 Then
            DGV32(3, 0).Value = "0回"
            DGV32(3, 3).Value = (1 - nextpercentD).ToString("0.0%")
        End If
        If DGV31(4, 0).Value.ToString = 0 Then
            DGV32(4, 0).Value = "0回"
            DGV32(4, 3).Value = (1 - nextpercentE).ToString("0.0%")
        End If

        ' Headers are set after the four Rows.Add calls, because the rows must exist first.
        DGV32.Rows(0).HeaderCell.Value = "前非出現回"
        DGV32.Rows(1).HeaderCell.Value = "非出現回数"
        DGV32.Rows(2).HeaderCell.Value = "非出現率"
        DGV32.Rows(3).HeaderCell.Value = "次回出現率"

    End Sub

    ''' <summary>
    ''' Lets through only digits, backspace and ".". A typed "." still leaves text that
    ''' Integer.TryParse rejects, so TextChanged then resets it to "0".
    ''' </summary>
    Private Sub textbox1_KeyPress(sender As Object, e As KeyPressEventArgs) Handles TextBox1.KeyPress

        If ((e.KeyChar < "0"c) Or (e.KeyChar > "9"c)) And (e.KeyChar <> vbBack) And (e.KeyChar <> "."c) Then

            e.Handled = True

        End If

    End Sub

    Private Sub TextBox1_TextChanged(sender As Object, e As EventArgs) Handles TextBox1.TextChanged

        ' Clearing the box, or leaving text that is no whole number such as a lone ".", puts "0"
        ' back, so the Integer conversions of TextBox1.Text always have a number to read. Setting
        ' Text raises this handler again, which then takes the Else branch.
        Dim HoubetsuMaxNum As Integer
        If TextBox1.TextLength <= 0 OrElse Not Integer.TryParse(TextBox1.Text, HoubetsuMaxNum) Then
            TextBox1.Text = "0"
        Else
            ' A larger value is replaced by the cap. The handler that runs again on that change
            ' finds the cap in range and leaves it.
            If HoubetsuMaxNum > 6096454 Then
                TextBox1.Text = "6096454"
            End If
        End If

    End Sub

#Region "回収サイクル"

    ''' <summary>
    ''' CHBox(1) follows the Checked state, and saikako32 reads it to decide whether number 1 gets
    ''' its factors. The background switches between the r001 resource when ticked and _01 when not.
    ''' The handlers through CheckBox17 follow the same pattern for their own numbers.
    ''' </summary>
    Private Sub CheckBox1_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox1.CheckedChanged
        If CheckBox1.Checked Then
            CHBox(1) = True
            CheckBox1.BackgroundImage = My.Resources.r001
        Else
            CheckBox1.BackgroundImage = My.Resources._01
            CHBox(1) = False
        End If
    End Sub

    Private Sub CheckBox2_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox2.CheckedChanged
        If CheckBox2.Checked Then
            CHBox(2) = True
            CheckBox2.BackgroundImage = My.Resources.r002
        Else
            CheckBox2.BackgroundImage = My.Resources._02
            CHBox(2) = False
        End If
    End Sub

    Private Sub CheckBox3_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox3.CheckedChanged
        If CheckBox3.Checked Then
            CHBox(3) = True
            CheckBox3.BackgroundImage = My.Resources.r003
        Else
            CheckBox3.BackgroundImage = My.Resources._03
            CHBox(3) = False
        End If
    End Sub

    Private Sub CheckBox4_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox4.CheckedChanged
        If CheckBox4.Checked Then
            CHBox(4) = True
            CheckBox4.BackgroundImage = My.Resources.r004
        Else
            CheckBox4.BackgroundImage = My.Resources._04
            CHBox(4) = False
        End If
    End Sub

    Private Sub CheckBox5_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox5.CheckedChanged
        If CheckBox5.Checked Then
            CHBox(5) = True
            CheckBox5.BackgroundImage = My.Resources.r005
        Else
            CheckBox5.BackgroundImage = My.Resources._05
            CHBox(5) = False
        End If
    End Sub

    Private Sub CheckBox6_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox6.CheckedChanged
        If CheckBox6.Checked Then
            CHBox(6) = True
            CheckBox6.BackgroundImage = My.Resources.r006
        Else
            CheckBox6.BackgroundImage = My.Resources._06
            CHBox(6) = False
        End If
    End Sub

    Private Sub CheckBox7_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox7.CheckedChanged
        If CheckBox7.Checked Then
            CHBox(7) = True
            CheckBox7.BackgroundImage = My.Resources.r007
        Else
            CheckBox7.BackgroundImage = My.Resources._07
            CHBox(7) = False
        End If
    End Sub

    Private Sub CheckBox8_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox8.CheckedChanged
        If CheckBox8.Checked Then
            CHBox(8) = True
            CheckBox8.BackgroundImage = My.Resources.r008
        Else
            CheckBox8.BackgroundImage = My.Resources._08
            CHBox(8) = False
        End If
    End Sub

    Private Sub CheckBox9_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox9.CheckedChanged
        If CheckBox9.Checked Then
            CHBox(9) = True
            CheckBox9.BackgroundImage = My.Resources.r009
        Else
            CheckBox9.BackgroundImage = My.Resources._09
            CHBox(9) = False
        End If
    End Sub

    Private Sub CheckBox10_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox10.CheckedChanged
        If CheckBox10.Checked Then
            CHBox(10) = True
            CheckBox10.BackgroundImage = My.Resources.r010
        Else
            CheckBox10.BackgroundImage = My.Resources._10
            CHBox(10) = False
        End If
    End Sub

    Private Sub CheckBox11_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox11.CheckedChanged
        If CheckBox11.Checked Then
            CHBox(11) = True
            CheckBox11.BackgroundImage = My.Resources.r011
        Else
            CheckBox11.BackgroundImage = My.Resources._11
            CHBox(11) = False
        End If
    End Sub

    Private Sub CheckBox12_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox12.CheckedChanged
        If CheckBox12.Checked Then
            CHBox(12) = True
            CheckBox12.BackgroundImage = My.Resources.r012
        Else
            CheckBox12.BackgroundImage = My.Resources._12
            CHBox(12) = False
        End If
    End Sub

    Private Sub CheckBox13_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox13.CheckedChanged
        If CheckBox13.Checked Then
            CHBox(13) = True
            CheckBox13.BackgroundImage = My.Resources.r013
        Else
            CheckBox13.BackgroundImage = My.Resources._13
            CHBox(13) = False
        End If
    End Sub

    Private Sub CheckBox14_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox14.CheckedChanged
        If CheckBox14.Checked Then
            CHBox(14) = True
            CheckBox14.BackgroundImage = My.Resources.r014
        Else
            CheckBox14.BackgroundImage = My.Resources._14
            CHBox(14) = False
        End If
    End Sub

    Private Sub CheckBox15_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox15.CheckedChanged
        If CheckBox15.Checked Then
            CHBox(15) = True
            CheckBox15.BackgroundImage = My.Resources.r015
        Else
            CheckBox15.BackgroundImage = My.Resources._15
            CHBox(15) = False
        End If
    End Sub

    Private Sub CheckBox16_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox16.CheckedChanged
        If CheckBox16.Checked Then
            CHBox(16) = True
            CheckBox16.BackgroundImage = My.Resources.r016
        Else
            CheckBox16.BackgroundImage = My.Resources._16
            CHBox(16) = False
        End If
    End Sub

    ''' <summary>
    ''' CHBox(17) follows the tick in the same way, with r017 as the ticked image.
    ''' </summary>
    Private Sub CheckBox17_CheckedChanged(sender As Object, e As EventArgs) Handles CheckBox17.CheckedChanged
        If CheckBox17.Checked Then
            CHBox(17) = True
            CheckBox17.BackgroundImage = My.Resources.r017
        Else
            CheckBox17.BackgroundImage = My.Resources._17
            CHBox(17) = False
        End If
    End Sub

#End Region ''回収サイクル

End Class
