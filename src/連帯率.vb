''' <summary>
''' Counts, for numbers 1 to 43 drawn six to a row in Form1.DGV1, how often each number and each
''' pair of numbers appears in the same row over a chosen span of rows. touroku fills the shared
''' rentai table, then keisan shows it as a 43-by-43 grid with percentages, or sort ranks base
''' numbers and their partners by count. The span comes from TextBox1, capped at Form1.saikou, or
''' from the range picked in ComboBox1. On load the form takes its starting range from Form1, builds
''' the grid and copies the table into Form1.rentaihyou. suuji and suuji2 check the span before each
''' rebuild.
''' </summary>
Public Class 連帯率

    ''' <summary>
    ''' Returns the folder holding the running assembly, so the two paths below resolve next to the
    ''' executable whatever the current directory is.
    ''' </summary>
    Shared Function GetAppPath() As String
        Return System.IO.Path.GetDirectoryName( _
        System.Reflection.Assembly.GetExecutingAssembly().Location)
    End Function
    Public mpath As String = GetAppPath() + "\manual.htm"
    Public lotod As String = GetAppPath() + "\data\loto.dat"
    Public saikou As Int32

    ''' <summary>
    ''' Starts as a 1-by-1 placeholder and is replaced by a 45-by-44 table on every touroku call.
    ''' rentai(a, b) counts rows where partner a appeared with base b, and rentai(44, b) counts rows
    ''' containing b, which is the divisor for every percentage.
    ''' </summary>
    Public rentai(,) As Integer = New Integer(0, 0) {}
    Public r, c As Integer

    Private Sub Form2_Load(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles MyBase.Load
        ' The initial range comes from Form1's section number, from Form1.CB1Hani matched by exact
        ' text, or from Form1.COB1's index, depending on Form1's flags. It must be set before jun
        ' runs, because touroku reads ComboBox1.
        If (Form1.sec = False) Then
            If (Form1.ysoukeisann = True) Then
                ComboBox1.SelectedIndex = ComboBox1.FindStringExact(Form1.CB1Hani())
            Else
                If (Form1.ysoukeisann = False) Then
                    ComboBox1.SelectedIndex = Form1.COB1.SelectedIndex
                End If
            End If
        Else
            ComboBox1.SelectedIndex = Form1.secNo
        End If
        saikou = Form1.saikou
        TextBox1.Text = saikou
        jun()
        ' Hands Form1 a clone rather than the field itself, so later rebuilds, which swap rentai
        ' for a new array, leave Form1's copy as it was at load.
        Form1.rentaihyou = DirectCast(rentai.Clone, System.Int32(,))

        If (Form1.LoadMost = True) Then
            Me.WindowState = FormWindowState.Normal
            Me.MinimumSize = New System.Drawing.Size(480, 480)
            Me.Size = New System.Drawing.Size(480, 480)
        End If

        Me.TopMost = True
    End Sub
    '連帯率
    Private Sub touroku()
        Dim hajime As Integer = 0
        Dim toucolumn() As Integer
        Dim check As Integer = 0
        Dim kaisu1 As Integer

        ' Reallocating clears all counts, so each call counts the chosen span from zero instead of
        ' adding to the last result.
        rentai = New Integer(44, 43) {}
        kaisu1 = CInt(TextBox1.Text)

        Dim kaisu2 As Integer
        ' Index 0 counts rows kaisu1-1 down to 0. Other indexes drop the last character of the
        ' option text and parse the rest as a row count. For example, a text of "10" plus one
        ' character gives 10 - 1 = 9, so rows 9 down to 0 are counted.
        Select Case ComboBox1.SelectedIndex
            Case 0
                kaisu2 = kaisu1 - 1
            Case 1, 2, 3, 4, 5, 6, 7, 8, 9, 10
                kaisu2 = CInt(ComboBox1.Text.Substring(0, ComboBox1.Text.Length - 1) - 1)
        End Select

        While (Not kaisu2 < 0)

            ' The six cells of a row must hold whole numbers no greater than 43, because each one
            ' is used as the second index of rentai.
            toucolumn = { _
                           CInt(Form1.DGV1.Item(0, kaisu2).Value), _
                           CInt(Form1.DGV1.Item(1, kaisu2).Value), _
                           CInt(Form1.DGV1.Item(2, kaisu2).Value), _
                           CInt(Form1.DGV1.Item(3, kaisu2).Value), _
                           CInt(Form1.DGV1.Item(4, kaisu2).Value), _
                           CInt(Form1.DGV1.Item(5, kaisu2).Value) _
                        }

            ' For each of the six numbers, the other five each add one to its pair count, and row
            ' 44 adds one to its own total. A pair seen in one row therefore raises both rentai(a,
            ' b) and rentai(b, a).
            rentai(toucolumn(1), toucolumn(0)) += 1
            rentai(toucolumn(2), toucolumn(0)) += 1
            rentai(toucolumn(3), toucolumn(0)) += 1
            rentai(toucolumn(4), toucolumn(0)) += 1
            rentai(toucolumn(5), toucolumn(0)) += 1
            rentai(44, toucolumn(0)) += 1

            rentai(toucolumn(0), toucolumn(1)) += 1
            rentai(toucolumn(2), toucolumn(1)) += 1
            rentai(toucolumn(3), toucolumn(1)) += 1
            rentai(toucolumn(4), toucolumn(1)) += 1
            rentai(toucolumn(5), toucolumn(1)) += 1
            rentai(44, toucolumn(1)) += 1

            rentai(toucolumn(0), toucolumn(2)) += 1
            rentai(toucolumn(1), toucolumn(2)) += 1
            rentai(toucolumn(3), toucolumn(2)) += 1
            rentai(toucolumn(4), toucolumn(2)) += 1
            rentai(toucolumn(5), toucolumn(2)) += 1
            rentai(44, toucolumn(2)) += 1

            rentai(toucolumn(0), toucolumn(3)) += 1
            rentai(toucolumn(1), toucolumn(3)) += 1
            rentai(toucolumn(2), toucolumn(3)) += 1
            rentai(toucolumn(4), toucolumn(3)) += 1
            rentai(toucolumn(5), toucolumn(3)) += 1
            rentai(44, toucolumn(3)) += 1

            rentai(toucolumn(0), toucolumn(4)) += 1
            rentai(toucolumn(1), toucolumn(4)) += 1
            rentai(toucolumn(2), toucolumn(4)) += 1
            rentai(toucolumn(3), toucolumn(4)) += 1
            rentai(toucolumn(5), toucolumn(4)) += 1
            rentai(44, toucolumn(4)) += 1

            rentai(toucolumn(0), toucolumn(5)) += 1
            rentai(toucolumn(1), toucolumn(5)) += 1
            rentai(toucolumn(2), toucolumn(5)) += 1
            rentai(toucolumn(3), toucolumn(5)) += 1
            rentai(toucolumn(4), toucolumn(5)) += 1
            rentai(44, toucolumn(5)) += 1

            kaisu2 -= 1
        End While

    End Sub

    Private Sub keisan()

        Dim hajime, syukai, renkai, heikin As Integer

        ' Clearing the columns first lets the grid be rebuilt repeatedly, and it drops any columns
        ' left by sort.
        Me.DGV1.Columns.Clear()
        'X軸拡張設定
        For syukai = 1 To 43
            Dim column As DataGridViewTextBoxColumn = New DataGridViewTextBoxColumn()
            column.DataPropertyName = "Column" + syukai.ToString()
            column.Name = "Column" + syukai.ToString()
            column.HeaderText = "本数字 " + syukai.ToString
            Me.DGV1.Columns.Add(column)
        Next
        'X軸拡張設定ここまで

        Dim keta As Integer
        Dim kijyun As Integer
        Dim ritu As Integer
        'データセット
        While (renkai < 43)
            Me.DGV1.Rows.Add()
            renkai += 1
            'Y軸拡張設定(仮)
            While (heikin < 43)
                heikin += 1

                ' The count passes through ToString and back to Integer by implicit conversion, so
                ' keta and kijyun hold plain counts.
                keta = rentai(heikin, renkai).ToString
                kijyun = rentai(44, renkai).ToString

                ' A nonzero pair count means the base appeared at least that often, so kijyun is
                ' never zero when the division runs. "/" yields a Double and CInt rounds it; for
                ' example 3 of 12 gives 25.
                If (keta = 0) Then
                    ritu = 0
                Else
                    ritu = CInt(keta / kijyun * 100)

                End If

                ' The diagonal and pairs never seen show "－", so a number is never listed as its
                ' own partner.
                If ((renkai = heikin)) Then
                    DGV1.Item(heikin - 1, renkai - 1).Value = ("－")

                Else
                    If (ritu = 0) Then
                        DGV1.Item(heikin - 1, renkai - 1).Value = ("－")
                    Else
                        Dim renkei As New System.Text.StringBuilder(keta.ToString + "回 (" + ritu.ToString + "%)")
                        DGV1.Item(heikin - 1, renkai - 1).Value = renkei
                    End If
                End If
            End While
            ' heikin must go back to 0, or the inner loop would skip every row after the first.
            heikin = 0
        End While


        For hajime = 0 To 42
            ' Row and column headers both show the number followed by its total appearance count
            ' from row 44 of rentai.
            Dim haba As New System.Text.StringBuilder((hajime + 1).ToString + "(" + rentai(44, hajime + 1).ToString + "回" + ")")
            Dim renkei As New System.Text.StringBuilder((hajime + 1).ToString + "(" + rentai(44, hajime + 1).ToString + "回" + ")")
            DGV1.Rows(hajime).HeaderCell.Value = haba.ToString
            DGV1.Columns(hajime).HeaderCell.Value = renkei.ToString
        Next
    End Sub

    Private Sub jun()
        touroku()
        keisan()
    End Sub

    Private Sub suuji()
        If (TextBox1.TextLength = 0) Then
            MessageBox.Show("範囲を設定してください。")
            Exit Sub
        Else


            Dim kaisu1 As Integer
            kaisu1 = CInt(TextBox1.Text)

            Dim kaisu2 As Integer
            Select Case ComboBox1.SelectedIndex
                Case 0
                    kaisu2 = kaisu1 - 1
                Case 1, 2, 3, 4, 5, 6, 7, 8, 9, 10
                    kaisu2 = CInt(ComboBox1.Text.Substring(0, ComboBox1.Text.Length - 1) - 1)
            End Select

            ' kaisu2 must reach 1, so with "全て" TextBox1 must be at least 2, and a range may not
            ' be longer than TextBox1's count.
            If (kaisu2 <= 0 Or kaisu2 >= kaisu1) Then
                MessageBox.Show("設定回数が不足しています。")
                Exit Sub
            Else
                jun()
            End If
        End If
    End Sub
    Private Sub sort()

        Dim hajime, syukai, renkai, heikin As Integer
        Dim keta, ritu As Integer

        Me.DGV1.Columns.Clear()

        'X軸拡張設定
        For syukai = 1 To 42
            Dim column As DataGridViewTextBoxColumn = New DataGridViewTextBoxColumn()
            column.DataPropertyName = "Column" + syukai.ToString()
            column.Name = "Column" + syukai.ToString()
            column.HeaderText = "本数字 " + syukai.ToString
            Me.DGV1.Columns.Add(column)
        Next
        'X軸拡張設定ここまで

        '単回数呼び出し
        Dim soukai(42) As Integer
        For heikin = 1 To 43
            Dim soukaiO As Integer = rentai(44, heikin)
            ' Packs count and number into one key, count*100 + number, so a single sort ranks by
            ' count with ties put in descending number order. For example, counts of 5 for 7 and
            ' 12 give 507 and 512, and 12 ranks first after Reverse.
            Dim soukaiSort As Integer = soukaiO * 100 + heikin
            soukai(heikin - 1) = soukaiSort
        Next
        Array.Sort(soukai)
        Array.Reverse(soukai)

        For renkai = 0 To 42
            Dim heikinS As Integer
            ' Assigning the Double from "/" to an Integer rounds it. Because the number part is at
            ' most 43, the fraction stays under 0.5 and the result is the count; the subtraction
            ' below then recovers the number.
            heikinS = soukai(renkai) / 100

            Dim heikinN As Integer
            heikinN = soukai(renkai) - heikinS * 100

            Dim yojikus As Integer
            Me.DGV1.Rows.Add()
            'Y軸拡張設定(仮)

            '単回数
            Dim syoukou As Integer
            Dim syoukou2 As Integer
            Dim tankai As Integer
            Dim sortedPartners(42) As Integer
            ' syoukou2 is the base number's total appearances, the divisor for each partner
            ' percentage. When it is zero, every keta is zero and the division is skipped.
            syoukou2 = rentai(44, heikinN)
            While (syoukou < 43)
                syoukou += 1
                tankai = rentai(syoukou, heikinN)
                ' Uses the same packing with 1000 as the multiplier, so partners sort by
                ' co-occurrence count, then by number. Only the top 42 of the 43 entries are
                ' displayed.
                Dim syoukouSort As Integer = tankai * 1000 + syoukou
                sortedPartners(syoukou - 1) = syoukouSort
            End While
            ' syoukou and yojikus are declared inside the loop but keep their values between
            ' passes, so they are reset by hand for the next base number.
            syoukou = 0

            Array.Sort(sortedPartners)
            Array.Reverse(sortedPartners)

            While (yojikus < 42)
                keta = sortedPartners(yojikus) / 1000
                Dim partnerNo As Integer

                partnerNo = sortedPartners(yojikus) - keta * 1000
                yojikus += 1
                If (keta = 0) Then
                    ritu = 0
                Else
                    ritu = CInt(keta / syoukou2 * 100)

                End If

                DGV1.Item(yojikus - 1, renkai).Value = (partnerNo.ToString + "(" + keta.ToString + "回" + ritu.ToString + "%)")
            End While

            ' Row header shows the base number and its rank by total appearances.
            Dim hyou As String = heikinN.ToString + "(" + (renkai + 1).ToString + "位)"
            DGV1.Rows(renkai).HeaderCell.Value = hyou
            yojikus = 0

        Next

        For hajime = 0 To 41
            Dim renkaiS As New System.Text.StringBuilder("連帯第 " + (hajime + 1).ToString + " 位")
            ' Only the first column gets the longer "連帯第" label; the rest use the short rank text.
            If (hajime = 0) Then
            Else
                renkaiS.Clear()
                renkaiS.Append("第 " + (hajime + 1).ToString + " 位")
            End If
            DGV1.Columns(hajime).HeaderCell.Value = renkaiS.ToString
        Next
    End Sub

    Private Sub juni()
        touroku()
        sort()
    End Sub


    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        suuji()
    End Sub

    '数字の制限
    Private Sub textbox1_KeyPress(ByVal sender As System.Object, ByVal e As System.Windows.Forms.KeyPressEventArgs) Handles TextBox1.KeyPress

        If ((e.KeyChar < "0"c Or e.KeyChar > "9"c) _
            And e.KeyChar <> vbBack And e.KeyChar <> "."c) Then
            e.Handled = True
        End If

    End Sub
    '数字入力制限
    Private Sub TextBox1_TextChanged(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles TextBox1.TextChanged
        ' An empty box is allowed here so the user can retype it; suuji and suuji2 reject an empty
        ' box later.
        If (TextBox1.TextLength > 0) Then
            Dim kaisu As Integer
            ' Text that is no whole number, such as a lone "." or pasted words, counts as too many.
            If (Not Integer.TryParse(TextBox1.Text, kaisu) OrElse kaisu > saikou) Then
                TextBox1.Text = saikou
            ElseIf (kaisu < 0) Then
                TextBox1.Text = saikou
            End If
        End If
    End Sub

    Private Sub suuji2()
        If (TextBox1.TextLength = 0) Then
            MessageBox.Show("範囲を設定してください。")
            Exit Sub
        Else


            Dim kaisu1 As Integer
            kaisu1 = CInt(TextBox1.Text)

            Dim kaisu2 As Integer
            ' Each option sets its own row count to subtract. For example, TextBox1 at 30 with
            ' index 3 leaves 10, which passes the check, while index 4 leaves 0 and is rejected.
            Select Case ComboBox1.SelectedIndex()
                Case 0
                    kaisu2 = kaisu1 - 1
                Case 1
                    kaisu2 = kaisu1 - 5
                Case 2
                    kaisu2 = kaisu1 - 10
                Case 3
                    kaisu2 = kaisu1 - 20
                Case 4
                    kaisu2 = kaisu1 - 30
                Case 5
                    kaisu2 = kaisu1 - 40
                Case 6
                    kaisu2 = kaisu1 - 50
                Case 7
                    kaisu2 = kaisu1 - 100
                Case 8
                    kaisu2 = kaisu1 - 150
                Case 9
                    kaisu2 = kaisu1 - 200
                Case 10
                    kaisu2 = kaisu1 - 300
            End Select

            If (kaisu2 <= 0) Then
                MessageBox.Show("設定回数が不足しています。")
                Exit Sub
            Else
                juni()
            End If
        End If

    End Sub
    'ソート変更ボタン
    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' Runs the same check and grid rebuild as Button1.
        suuji()
    End Sub

    Private Sub Button4_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button4.Click
        ' Leads to the ranked view built by sort, not the plain grid.
        suuji2()
    End Sub

#Region "DGV(関係)"
    Private Sub DGV1_MouseMove(ByVal sender As Object, ByVal e As System.Windows.Forms.MouseEventArgs) Handles DGV1.MouseMove
        Dim m As System.Windows.Forms.DataGridView = CType(sender, System.Windows.Forms.DataGridView)
        Dim hti As System.Windows.Forms.DataGridView.HitTestInfo = m.HitTest(e.X, e.Y)

    End Sub
#End Region

#Region "フォーム(関係)"
    Private Sub 連帯率_FormClosed(ByVal sender As System.Object, ByVal e As System.Windows.Forms.FormClosedEventArgs) Handles MyBase.FormClosed
        ' Puts the main form back on top once this topmost window closes.
        Form1.TopMost = True
    End Sub
#End Region

End Class
