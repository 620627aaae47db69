Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Sets every slider in the TrackBar11 to TrackBar20 group back to 0. The string "0" is
    ''' converted to Integer when it is assigned. This implicit conversion compiles only with Option
    ''' Strict off, and the same holds for every "0" assignment below.
    ''' </summary>
    Private Sub B5_Click(sender As Object, e As EventArgs) Handles B5.Click
        TrackBar11.Value = "0"
        TrackBar12.Value = "0"
        TrackBar13.Value = "0"
        TrackBar14.Value = "0"
        TrackBar15.Value = "0"
        TrackBar16.Value = "0"
        TrackBar17.Value = "0"
        TrackBar18.Value = "0"
        TrackBar19.Value = "0"
        TrackBar20.Value = "0"

    End Sub

    ''' <summary>
    ''' Raises each slider of TrackBar11 to TrackBar20 by one step. Each slider is checked on its
    ''' own, so a slider already at 5 stays there while the others still move. For example, values 4
    ''' and 2 become 5 and 3, then 5 and 4. The limit of 5 is the top of the -5 to 5 range that B17
    ''' and B18 also write.
    ''' </summary>
    Private Sub B6_Click(sender As Object, e As EventArgs) Handles B6.Click
        If TrackBar11.Value < 5 Then
            TrackBar11.Value += 1
        End If
        If TrackBar12.Value < 5 Then
            TrackBar12.Value += 1
        End If
        If TrackBar13.Value < 5 Then
            TrackBar13.Value += 1
        End If
        If TrackBar14.Value < 5 Then
            TrackBar14.Value += 1
        End If
        If TrackBar15.Value < 5 Then
            TrackBar15.Value += 1
        End If
        If TrackBar16.Value < 5 Then
            TrackBar16.Value += 1
        End If
        If TrackBar17.Value < 5 Then
            TrackBar17.Value += 1
        End If
        If TrackBar18.Value < 5 Then
            TrackBar18.Value += 1
        End If
        If TrackBar19.Value < 5 Then
            TrackBar19.Value += 1
        End If
        If TrackBar20.Value < 5 Then
            TrackBar20.Value += 1
        End If
    End Sub

    ''' <summary>
    ''' Lowers each slider of TrackBar21 to TrackBar30 by one and stops at -5 for each slider
    ''' separately. It is the mirror of the upper limit in B6, and a slider already at -5 is left as
    ''' it is.
    ''' </summary>
    Private Sub B7_Click(sender As Object, e As EventArgs) Handles B7.Click
        If TrackBar21.Value > -5 Then
            TrackBar21.Value -= 1
        End If
        If TrackBar22.Value > -5 Then
            TrackBar22.Value -= 1
        End If
        If TrackBar23.Value > -5 Then
            TrackBar23.Value -= 1
        End If
        If TrackBar24.Value > -5 Then
            TrackBar24.Value -= 1
        End If
        If TrackBar25.Value > -5 Then
            TrackBar25.Value -= 1
        End If
        If TrackBar26.Value > -5 Then
            TrackBar26.Value -= 1
        End If
        If TrackBar27.Value > -5 Then
            TrackBar27.Value -= 1
        End If
        If TrackBar28.Value > -5 Then
            TrackBar28.Value -= 1
        End If
        If TrackBar29.Value > -5 Then
            TrackBar29.Value -= 1
        End If
        If TrackBar30.Value > -5 Then
            TrackBar30.Value -= 1
        End If
    End Sub

    ''' <summary>
    ''' Resets only TrackBar21 to TrackBar30 to 0 and leaves the other groups unchanged.
    ''' </summary>
    Private Sub B8_Click(sender As Object, e As EventArgs) Handles B8.Click

        TrackBar21.Value = "0"
        TrackBar22.Value = "0"
        TrackBar23.Value = "0"
        TrackBar24.Value = "0"
        TrackBar25.Value = "0"
        TrackBar26.Value = "0"
        TrackBar27.Value = "0"
        TrackBar28.Value = "0"
        TrackBar29.Value = "0"
        TrackBar30.Value = "0"
    End Sub

    ''' <summary>
    ''' Applies the same per-slider step-up as B6, capped at 5, to TrackBar21 to TrackBar30.
    ''' </summary>
    Private Sub B9_Click(sender As Object, e As EventArgs) Handles B9.Click
        If TrackBar21.Value < 5 Then
            TrackBar21.Value += 1
        End If
        If TrackBar22.Value < 5 Then
            TrackBar22.Value += 1
        End If
        If TrackBar23.Value < 5 Then
            TrackBar23.Value += 1
        End If
        If TrackBar24.Value < 5 Then
            TrackBar24.Value += 1
        End If
        If TrackBar25.Value < 5 Then
            TrackBar25.Value += 1
        End If
        If TrackBar26.Value < 5 Then
            TrackBar26.Value += 1
        End If
        If TrackBar27.Value < 5 Then
            TrackBar27.Value += 1
        End If
        If TrackBar28.Value < 5 Then
            TrackBar28.Value += 1
        End If
        If TrackBar29.Value < 5 Then
            TrackBar29.Value += 1
        End If
        If TrackBar30.Value < 5 Then
            TrackBar30.Value += 1
        End If
    End Sub

    ''' <summary>
    ''' Applies the same per-slider step-down as B7, floored at -5, to TrackBar31 to TrackBar40.
    ''' </summary>
    Private Sub B10_Click(sender As Object, e As EventArgs) Handles B10.Click
        If TrackBar31.Value > -5 Then
            TrackBar31.Value -= 1
        End If
        If TrackBar32.Value > -5 Then
            TrackBar32.Value -= 1
        End If
        If TrackBar33.Value > -5 Then
            TrackBar33.Value -= 1
        End If
        If TrackBar34.Value > -5 Then
            TrackBar34.Value -= 1
        End If
        If TrackBar35.Value > -5 Then
            TrackBar35.Value -= 1
        End If
        If TrackBar36.Value > -5 Then
            TrackBar36.Value -= 1
        End If
        If TrackBar37.Value > -5 Then
            TrackBar37.Value -= 1
        End If
        If TrackBar38.Value > -5 Then
            TrackBar38.Value -= 1
        End If
        If TrackBar39.Value > -5 Then
            TrackBar39.Value -= 1
        End If
        If TrackBar40.Value > -5 Then
            TrackBar40.Value -= 1
        End If
    End Sub

    ''' <summary>
    ''' Resets only TrackBar31 to TrackBar40 to 0.
    ''' </summary>
    Private Sub B11_Click(sender As Object, e As EventArgs) Handles B11.Click
        TrackBar31.Value = "0"
        TrackBar32.Value = "0"
        TrackBar33.Value = "0"
        TrackBar34.Value = "0"
        TrackBar35.Value = "0"
        TrackBar36.Value = "0"
        TrackBar37.Value = "0"
        TrackBar38.Value = "0"
        TrackBar39.Value = "0"
        TrackBar40.Value = "0"
    End Sub

    ''' <summary>
    ''' Applies the per-slider step-up, capped at 5, to TrackBar31 to TrackBar40.
    ''' </summary>
    Private Sub B12_Click(sender As Object, e As EventArgs) Handles B12.Click
        If TrackBar31.Value < 5 Then
            TrackBar31.Value += 1
        End If
        If TrackBar32.Value < 5 Then
            TrackBar32.Value += 1
        End If
        If TrackBar33.Value < 5 Then
            TrackBar33.Value += 1
        End If
        If TrackBar34.Value < 5 Then
            TrackBar34.Value += 1
        End If
        If TrackBar35.Value < 5 Then
            TrackBar35.Value += 1
        End If
        If TrackBar36.Value < 5 Then
            TrackBar36.Value += 1
        End If
        If TrackBar37.Value < 5 Then
            TrackBar37.Value += 1
        End If
        If TrackBar38.Value < 5 Then
            TrackBar38.Value += 1
        End If
        If TrackBar39.Value < 5 Then
            TrackBar39.Value += 1
        End If
        If TrackBar40.Value < 5 Then
            TrackBar40.Value += 1
        End If
    End Sub

    ''' <summary>
    ''' The last group has only three sliders, TrackBar41 to TrackBar43. Together with the four
    ''' groups of ten, they make up the 43 sliders that B18 fills from the ranking.
    ''' </summary>
    Private Sub B13_Click(sender As Object, e As EventArgs) Handles B13.Click
        If TrackBar41.Value > -5 Then
            TrackBar41.Value -= 1
        End If
        If TrackBar42.Value > -5 Then
            TrackBar42.Value -= 1
        End If
        If TrackBar43.Value > -5 Then
            TrackBar43.Value -= 1
        End If
    End Sub

    ''' <summary>
    ''' Resets only TrackBar41 to TrackBar43 to 0.
    ''' </summary>
    Private Sub B14_Click(sender As Object, e As EventArgs) Handles B14.Click
        TrackBar41.Value = "0"
        TrackBar42.Value = "0"
        TrackBar43.Value = "0"
    End Sub

    ''' <summary>
    ''' Applies the per-slider step-up, capped at 5, to TrackBar41 to TrackBar43.
    ''' </summary>
    Private Sub B15_Click(sender As Object, e As EventArgs) Handles B15.Click
        If TrackBar41.Value < 5 Then
            TrackBar41.Value += 1
        End If
        If TrackBar42.Value < 5 Then
            TrackBar42.Value += 1
        End If
        If TrackBar43.Value < 5 Then
            TrackBar43.Value += 1
        End If
    End Sub

    ''' <summary>
    ''' Resets all 48 sliders, including the extra factors TrackBar44 to TrackBar48.
    ''' </summary>
    Private Sub B16_Click(sender As Object, e As EventArgs) Handles B16.Click

        ' Each assignment goes through the TrackBar Value setter, so any ValueChanged handler
        ' attached to a slider fires for each slider whose value actually changes.
        TrackBar1.Value = "0"
        TrackBar2.Value = "0"
        TrackBar3.Value = "0"
        TrackBar4.Value = "0"
        TrackBar5.Value = "0"
        TrackBar6.Value = "0"
        TrackBar7.Value = "0"
        TrackBar8.Value = "0"
        TrackBar9.Value = "0"
        TrackBar10.Value = "0"

        TrackBar11.Value = "0"
        TrackBar12.Value = "0"
        TrackBar13.Value = "0"
        TrackBar14.Value = "0"
        TrackBar15.Value = "0"
        TrackBar16.Value = "0"
        TrackBar17.Value = "0"
        TrackBar18.Value = "0"
        TrackBar19.Value = "0"
        TrackBar20.Value = "0"

        TrackBar21.Value = "0"
        TrackBar22.Value = "0"
        TrackBar23.Value = "0"
        TrackBar24.Value = "0"
        TrackBar25.Value = "0"
        TrackBar26.Value = "0"
        TrackBar27.Value = "0"
        TrackBar28.Value = "0"
        TrackBar29.Value = "0"
        TrackBar30.Value = "0"

        TrackBar31.Value = "0"
        TrackBar32.Value = "0"
        TrackBar33.Value = "0"
        TrackBar34.Value = "0"
        TrackBar35.Value = "0"
        TrackBar36.Value = "0"
        TrackBar37.Value = "0"
        TrackBar38.Value = "0"
        TrackBar39.Value = "0"
        TrackBar40.Value = "0"

        TrackBar41.Value = "0"
        TrackBar42.Value = "0"
        TrackBar43.Value = "0"

        ' None of the group buttons touches these five sliders. B17 sets all five of them, and B18
        ' sets the last two.
        TrackBar44.Value = "0"
        TrackBar45.Value = "0"
        TrackBar46.Value = "0"
        TrackBar47.Value = "0"
        TrackBar48.Value = "0"

    End Sub

    Private Sub B17_Click(sender As Object, e As EventArgs) Handles B17.Click
        ' i starts at 0 by default, so the loop fills x(0) through x(47).
        Dim i As Integer
        ' An upper bound of 47 gives 48 elements, one for each slider.
        Dim x(47) As Integer

        Dim r As New Random
        While i < 48
            ' Next(-5, 6) excludes its upper bound, so each value is one of the 11 whole numbers
            ' from -5 to 5. This is the same range that the step buttons keep.
            x(i) = r.Next(-5, 6)
            i += 1
        End While

        ' x(k) goes to TrackBar k + 1: x(0) to x(9) fill TrackBar1 to TrackBar10, and so on up to
        ' x(47) for TrackBar48.
        TrackBar1.Value = x(0)
        TrackBar2.Value = x(1)
        TrackBar3.Value = x(2)
        TrackBar4.Value = x(3)
        TrackBar5.Value = x(4)
        TrackBar6.Value = x(5)
        TrackBar7.Value = x(6)
        TrackBar8.Value = x(7)
        TrackBar9.Value = x(8)
        TrackBar10.Value = x(9)

        TrackBar11.Value = x(10)
        TrackBar12.Value = x(11)
        TrackBar13.Value = x(12)
        TrackBar14.Value = x(13)
        TrackBar15.Value = x(14)
        TrackBar16.Value = x(15)
        TrackBar17.Value = x(16)
        TrackBar18.Value = x(17)
        TrackBar19.Value = x(18)
        TrackBar20.Value = x(19)

        TrackBar21.Value = x(20)
        TrackBar22.Value = x(21)
        TrackBar23.Value = x(22)
        TrackBar24.Value = x(23)
        TrackBar25.Value = x(24)
        TrackBar26.Value = x(25)
        TrackBar27.Value = x(26)
        TrackBar28.Value = x(27)
        TrackBar29.Value = x(28)
        TrackBar30.Value = x(29)

        TrackBar31.Value = x(30)
        TrackBar32.Value = x(31)
        TrackBar33.Value = x(32)
        TrackBar34.Value = x(33)
        TrackBar35.Value = x(34)
        TrackBar36.Value = x(35)
        TrackBar37.Value = x(36)
        TrackBar38.Value = x(37)
        TrackBar39.Value = x(38)
        TrackBar40.Value = x(39)

        TrackBar41.Value = x(40)
        TrackBar42.Value = x(41)
        TrackBar43.Value = x(42)

        TrackBar44.Value = x(43)
        TrackBar45.Value = x(44)
        TrackBar46.Value = x(45)
        TrackBar47.Value = x(46)
        TrackBar48.Value = x(47)

    End Sub

    Private Sub B18_Click(sender As Object, e As EventArgs) Handles B18.Click
        ' Sorts the shared field in place, so every later reader of osusume sees ascending order.
        ' The four lowest values then map to +5 and the three highest to -5.
        Array.Sort(Me.osusume)

        ' The packed numbers read here have the form score * 100 + number, which is the form
        ' saikako32 writes into osusume.
        Dim i As Integer
        ' There are 43 elements, one for each of TrackBar1 to TrackBar43. A slot that no entry
        ' maps to keeps the default 0.
        Dim x(42) As Integer
        ' osusume must hold at least 43 entries. Only the first 43 after sorting are read.
        While i < 43
            Dim row As Integer
            ' osusume(i) / 100 is Double division, and the assignment to Integer rounds the
            ' result. The last two digits are at most 43, so the fraction stays below 0.5 and
            ' always rounds down. For example, 52307 gives 523.07 and a row of 523. A negative
            ' entry such as -52307 gives the same row through Math.Abs, and then an index of 52307
            ' - 52300 - 1 = 6.
            row = Math.Abs(osusume(i) / 100)
            Dim lank As Integer
            ' The last two digits minus one give the zero-based slider index. For 1234, 1234 -
            ' 1200 - 1 = 33, which is TrackBar34.
            lank = Math.Abs(osusume(i)) - (row * 100) - 1
            ' Weights drop one step for each block of four sorted entries. Entries 0 to 3 get +5,
            ' entries 20 to 23 get 0, and entries 40 to 42 get -5, because the loop stops at 42.
            ' If two entries give the same index, the later one overwrites it and some other slot
            ' keeps the default 0.
            Select Case i
                Case 0 To 3
                    x(lank) = 5
                Case 4 To 7
                    x(lank) = 4
                Case 8 To 11
                    x(lank) = 3
                Case 12 To 15
                    x(lank) = 2
                Case 16 To 19
                    x(lank) = 1
                Case 20 To 23
                    x(lank) = 0
                Case 24 To 27
                    x(lank) = -1
                Case 28 To 31
                    x(lank) = -2
                Case 32 To 35
                    x(lank) = -3
                Case 36 To 39
                    x(lank) = -4
                Case 40 To 43
                    x(lank) = -5
            End Select
            i += 1
        End While


        ' Writes the weights into the sliders in number order, with x(k) going to TrackBar k + 1.
        ' Every value lies between -5 and 5 or is the default 0.
        TrackBar1.Value = x(0)
        TrackBar2.Value = x(1)
        TrackBar3.Value = x(2)
        TrackBar4.Value = x(3)
        TrackBar5.Value = x(4)
        TrackBar6.Value = x(5)
        TrackBar7.Value = x(6)
        TrackBar8.Value = x(7)
        TrackBar9.Value = x(8)
        TrackBar10.Value = x(9)

        TrackBar11.Value = x(10)
        TrackBar12.Value = x(11)
        TrackBar13.Value = x(12)
        TrackBar14.Value = x(13)
        TrackBar15.Value = x(14)
        TrackBar16.Value = x(15)
        TrackBar17.Value = x(16)
        TrackBar18.Value = x(17)
        TrackBar19.Value = x(18)
        TrackBar20.Value = x(19)

        TrackBar21.Value = x(20)
        TrackBar22.Value = x(21)
        TrackBar23.Value = x(22)
        TrackBar24.Value = x(23)
        TrackBar25.Value = x(24)
        TrackBar26.Value = x(25)
        TrackBar27.Value = x(26)
        TrackBar28.Value = x(27)
        TrackBar29.Value = x(28)
        TrackBar30.Value = x(29)

        TrackBar31.Value = x(30)
        TrackBar32.Value = x(31)
        TrackBar33.Value = x(32)
        TrackBar34.Value = x(33)
        TrackBar35.Value = x(34)
        TrackBar36.Value = x(35)
        TrackBar37.Value = x(36)
        TrackBar38.Value = x(37)
        TrackBar39.Value = x(38)
        TrackBar40.Value = x(39)

        TrackBar41.Value = x(40)
        TrackBar42.Value = x(41)
        TrackBar43.Value = x(42)

        ' These two sliders come from osme2 and not from the ranking. TrackBar44 to TrackBar46
        ' keep their current values.
        TrackBar47.Value = osme2(3, 1)
        ' osme2(4, 1) holds whatever syutyu last stored there, which is kept between -5 and 5. If
        ' syutyu has not run, the current content of osme2 is written instead.
        TrackBar48.Value = osme2(4, 1)

    End Sub
    ''' <summary>
    ''' Takes the 30 numbers in the first five rows and six columns of DGV1. For each one it adds
    ''' the value that DGV22 holds in row 0, in the column for that number. It then stores a weight
    ''' from -5 to 5 in osme2(4, 1).
    ''' </summary>
    Private Sub syutyu()
        Dim gyou As Integer
        Dim n As Integer
        Dim keizi As Integer
        Dim sumc As Double
        ' Visits the 30 cells row by row, rows 0 to 4 and columns 0 to 5. gyou and sumc start at 0
        ' by default, and retu is reset for each row.
        While gyou < 5
            Dim retu As Integer = 0
            While retu < 6
                ' The cell text is converted to Integer, and n - 1 then selects the DGV22 column.
                ' This matches the layout saikako22 builds, where column J is headed J + 1. So
                ' saikako22 must have added those columns first, and n must lie between 1 and the
                ' column count.
                n = DGV1.Item(retu, gyou).Value.ToString
                ' Row 0 of DGV22 holds text with one decimal place, such as "8.0" or "-2.5".
                ' Converting it to Integer parses the number and rounds to even, so "-2.5" adds -2
                ' and "3.5" adds 4.
                keizi = DGV22.Item(n - 1, 0).Value.ToString
                sumc = sumc + keizi
                retu += 1
            End While
            gyou += 1
        End While
        ' The limit of ±150 equals ±5 per cell over 30 cells, which keeps the result inside the
        ' slider range. Inside the limit the average is rounded to even, so 75 / 30 = 2.5 gives 2
        ' and 105 / 30 = 3.5 gives 4.
        Select Case sumc
            Case Is > 150
                osme2(4, 1) = 5
            Case Is < -150
                osme2(4, 1) = -5
            Case Else
                osme2(4, 1) = sumc / 30
        End Select
    End Sub
    Private Sub osusumech()
    End Sub

    Private Sub BT1_Click(sender As Object, e As EventArgs) Handles BT1.Click
        ' Skips the re-run when the combo box still shows the index stored in saikakoCMB for this
        ' slot. Slots 1 to 4 are used, so the array needs at least five elements.
        If Me.saikakoCMB(1) = COB1.SelectedIndex Then Exit Sub
        saikako11()

    End Sub

    Private Sub BT2_Click(sender As Object, e As EventArgs) Handles BT2.Click
        ' Uses the same guard as BT1, with slot 2 of saikakoCMB and COB2.
        If Me.saikakoCMB(2) = COB2.SelectedIndex Then Exit Sub
        saikako12()

    End Sub

    Private Sub BT3_Click(sender As Object, e As EventArgs) Handles BT3.Click
        ' Uses the same guard as BT1, with slot 3 and COB3.
        If Me.saikakoCMB(3) = COB3.SelectedIndex Then Exit Sub
        saikako13()

    End Sub

    Private Sub BT4_Click(sender As Object, e As EventArgs) Handles BT4.Click
        ' Slot 4 compares against COB4 and runs saikako21 when the index differs.
        If Me.saikakoCMB(4) = COB4.SelectedIndex Then Exit Sub
        saikako21()

    End Sub

    Private Sub Button15_Click(sender As Object, e As EventArgs) Handles Button15.Click

        ' Cancelling the dialog leaves ListBox2 and path as they were.
        Dim dr As DialogResult = OFD1.ShowDialog()

        If dr = DialogResult.OK Then
            Dim i As Integer = 0
            Dim s As String
            ' Clearing the list first means it shows only the newly chosen file.
            ListBox2.Items.Clear()
            ' The chosen file name is kept in the form's path field, so it is still available
            ' after this handler returns.
            path = OFD1.FileName
            ' Code page 65001 is UTF-8.
            Dim sr As New System.IO.StreamReader(path, System.Text.Encoding.GetEncoding(65001))

            ' The first line is read and dropped as a header. On an empty file, ReadLine returns
            ' Nothing and Peek returns -1, so nothing is added.
            s = sr.ReadLine()

            ' Peek returns -1 at the end of the stream, so each remaining line becomes one
            ' ListBox2 item, including blank lines.
            While sr.Peek() > -1
                s = sr.ReadLine()
                ListBox2.Items.Add(s)
            End While
            sr.Close()

        End If

    End Sub

    Private Sub Button13_Click(sender As Object, e As EventArgs) Handles Button13.Click

        Dim dr As DialogResult = OFD1.ShowDialog()

        ' i counts loop passes, so only the first pass reads an extra line to skip the header.
        Dim i As Integer
        If dr = DialogResult.OK Then
            path = OFD1.FileName
            ' Code page 932 is Shift_JIS. Unlike the UTF-8 loader, this one does not clear
            ' ListBox2, so the lines are added after what is already listed.
            Dim sr As New System.IO.StreamReader(path, System.Text.Encoding.GetEncoding(932))
            ' An empty file never enters the loop.
            While sr.Peek() > -1
                Dim s As String
                s = sr.ReadLine()
                '最初の一行は無視
                If i = 0 Then
                    s = sr.ReadLine()
                End If
                ' A file of the header line alone has no second line to add.
                If s IsNot Nothing Then ListBox2.Items.Add(s)
                i += 1
            End While
            sr.Close()


        End If
    End Sub

    ''' <summary>
    ''' Resets only the list and the two buttons. The path field still holds the last file that was
    ''' opened.
    ''' </summary>
    Private Sub Button14_Click(sender As Object, e As EventArgs) Handles Button14.Click
        ListBox2.Items.Clear()
        Button16.Enabled = False
        Button11.Enabled = False
    End Sub
End Class
