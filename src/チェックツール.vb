' Loads comma-separated lines from a UTF-8 text file into ListBox1, then keeps the lines whose
' first six numbers fall into two categories in the chosen amounts, and saves those lines or a
' report on how the numbers of every pair of rows overlap. Each of the numbers 1 to 43 is assigned
' a category through the combo box with the same number. open fills ListBox1, Button4 reads
' ListBox1 and fills ListBox2, and Button5 writes ListBox2 out, so these steps must run in that
' order. Button6 works separately, on the rows of Form1.DGV1. The butt field is the only state
' that the click handlers share with open.
Imports System.IO
Partial Public Class チェックツール
    Inherits System.Windows.Forms.Form

    Friend WithEvents OFD1 As System.Windows.Forms.OpenFileDialog
    Friend WithEvents SFD1 As System.Windows.Forms.SaveFileDialog
    Friend WithEvents ListBox1 As System.Windows.Forms.ListBox
    Friend WithEvents ComboBox43 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox42 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox41 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox40 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox39 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox38 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox37 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox36 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox35 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox34 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox33 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox32 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox31 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox30 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox29 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox28 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox27 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox26 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox25 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox24 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox23 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox22 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox21 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox20 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox19 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox18 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox17 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox16 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox15 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox14 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox13 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox12 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox11 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox10 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox9 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox8 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox7 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox6 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox5 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox4 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox3 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox2 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox1 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox45 As System.Windows.Forms.ComboBox
    Friend WithEvents ComboBox44 As System.Windows.Forms.ComboBox
    Friend WithEvents ListBox2 As System.Windows.Forms.ListBox
    Friend WithEvents TextBox5 As System.Windows.Forms.TextBox
    Friend WithEvents Label53 As System.Windows.Forms.Label
    Friend WithEvents TextBox4 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox3 As System.Windows.Forms.TextBox
    Friend WithEvents Label51 As System.Windows.Forms.Label
    Friend WithEvents Label50 As System.Windows.Forms.Label
    Friend WithEvents Label49 As System.Windows.Forms.Label
    Friend WithEvents TextBox2 As System.Windows.Forms.TextBox
    Friend WithEvents TextBox1 As System.Windows.Forms.TextBox
    Friend WithEvents GroupBox9 As System.Windows.Forms.GroupBox
    Friend WithEvents Label48 As System.Windows.Forms.Label
    Friend WithEvents Button10 As System.Windows.Forms.Button
    Friend WithEvents Label47 As System.Windows.Forms.Label
    Friend WithEvents Button9 As System.Windows.Forms.Button
    Friend WithEvents Label52 As System.Windows.Forms.Label
    Friend WithEvents Button11 As System.Windows.Forms.Button
    Friend WithEvents GroupBox13 As System.Windows.Forms.GroupBox
    Friend WithEvents GroupBox12 As System.Windows.Forms.GroupBox
    Friend WithEvents Button12 As System.Windows.Forms.Button

    ''' <summary>
    ''' Button1 and Button2 set this just before open runs; 1 makes open clear both lists before
    ''' loading, and any other value appends to ListBox1 and keeps ListBox2.
    ''' </summary>
    Public butt As Integer


    ''' <summary>
    ''' Returns the folder that holds the running assembly's file, taken from its Location path.
    ''' </summary>
    Public Shared Function GetAppPath() As String
        Return System.IO.Path.GetDirectoryName( _
            System.Reflection.Assembly.GetExecutingAssembly().Location)
    End Function
    ''' <summary>
    ''' Shows OFD1 and, on OK, adds each line of the chosen file to ListBox1 as raw text; cancelling
    ''' the dialog changes nothing.
    ''' </summary>
    Private Sub open()
        Dim ofdRtn As DialogResult
        ofdRtn = OFD1.ShowDialog()
        Dim st As String

        If ofdRtn = Windows.Forms.DialogResult.OK Then
            ' Clearing happens only after the dialog returns OK, so a cancelled replace keeps the
            ' current lists.
            If butt = 1 Then
                ListBox1.Items.Clear()
                ListBox2.Items.Clear()
            End If
            Dim si As Integer = 0
            Dim sn As String = OFD1.FileName
            ' Code page 65001 is UTF-8.
            Dim sr As New StreamReader(sn, System.Text.Encoding.GetEncoding(65001))
            ' The first line is read and discarded, so the file's first line never reaches the
            ' list; a one-line file adds nothing.
            st = sr.ReadLine
            ' Peek returns -1 at the end of the stream, so the loop stops after the last line.
            While sr.Peek() > -1
                st = sr.ReadLine
                ListBox1.Items.Add(st)
            End While

            sr.Close()
        End If


    End Sub
    ''' <summary>
    ''' Replace mode: open clears both lists first.
    ''' </summary>
    Private Sub Button1_Click(sender As Object, e As EventArgs) Handles Button1.Click
        butt = 1
        Call open()
    End Sub

    ''' <summary>
    ''' Append mode: new lines go after the existing ListBox1 entries.
    ''' </summary>
    Private Sub Button2_Click(sender As Object, e As EventArgs) Handles Button2.Click
        butt = 0
        Call open()
    End Sub

    Private Sub Button3_Click(sender As Object, e As EventArgs) Handles Button3.Click
        ListBox1.Items.Clear()
        ListBox2.Items.Clear()

    End Sub

    ''' <summary>
    ''' For each ListBox1 line, counts how many of its first six numbers are in category 0 and how
    ''' many are in category 1. The line is kept only when both counts equal the selected indexes of
    ''' ComboBox44 and ComboBox45.
    ''' </summary>
    Private Sub Button4_Click(sender As Object, e As EventArgs) Handles Button4.Click
        Dim zz, i As Integer

        Dim str As String
        If ListBox1.Items.Count > 0 Then
            ' num(k) holds the selected index of ComboBox(k+1), so the number n looks up num(n-1);
            ' a box with nothing selected gives -1 and puts its number in neither category.
            Dim num(42) As Integer
            num(0) = ComboBox1.SelectedIndex : num(1) = ComboBox2.SelectedIndex : num(2) = ComboBox3.SelectedIndex
            num(3) = ComboBox4.SelectedIndex : num(4) = ComboBox5.SelectedIndex : num(5) = ComboBox6.SelectedIndex
            num(6) = ComboBox7.SelectedIndex : num(7) = ComboBox8.SelectedIndex : num(8) = ComboBox9.SelectedIndex
            num(9) = ComboBox10.SelectedIndex : num(10) = ComboBox11.SelectedIndex : num(11) = ComboBox12.SelectedIndex
            num(12) = ComboBox13.SelectedIndex : num(13) = ComboBox14.SelectedIndex : num(14) = ComboBox15.SelectedIndex
            num(15) = ComboBox16.SelectedIndex : num(16) = ComboBox17.SelectedIndex : num(17) = ComboBox18.SelectedIndex
            num(18) = ComboBox19.SelectedIndex : num(19) = ComboBox20.SelectedIndex : num(20) = ComboBox21.SelectedIndex
            num(21) = ComboBox22.SelectedIndex : num(22) = ComboBox23.SelectedIndex : num(23) = ComboBox24.SelectedIndex
            num(24) = ComboBox25.SelectedIndex : num(25) = ComboBox26.SelectedIndex : num(26) = ComboBox27.SelectedIndex
            num(27) = ComboBox28.SelectedIndex : num(28) = ComboBox29.SelectedIndex : num(29) = ComboBox30.SelectedIndex
            num(30) = ComboBox31.SelectedIndex : num(31) = ComboBox32.SelectedIndex : num(32) = ComboBox33.SelectedIndex
            num(33) = ComboBox34.SelectedIndex : num(34) = ComboBox35.SelectedIndex : num(35) = ComboBox36.SelectedIndex
            num(36) = ComboBox37.SelectedIndex : num(37) = ComboBox38.SelectedIndex : num(38) = ComboBox39.SelectedIndex
            num(39) = ComboBox40.SelectedIndex : num(40) = ComboBox41.SelectedIndex : num(41) = ComboBox42.SelectedIndex
            num(42) = ComboBox43.SelectedIndex


            ' ListBox2 is not cleared here, so the results of a repeated run are added after the
            ' earlier ones.
            For i = 0 To ListBox1.Items.Count - 1
                Dim ew As Integer = 0
                Dim ad As Integer = 0
                Dim ie As Integer = 0
                str = ListBox1.Items(i)
                ' Each line needs at least six comma-separated fields that convert to whole
                ' numbers from 1 to 43; fewer fields, text, or values outside that range throw
                ' during the lookup below.
                Dim rt() As String = str.Split(",")
                While ew < 6
                    ' Example: a line starting "3,7,12,20,31,40", with ComboBox3 and ComboBox12 at
                    ' index 0 and ComboBox40 at index 1, gives ad = 2 and ie = 1; fields after the
                    ' sixth are ignored.
                    Select Case num((rt(ew) - 1))
                        Case 0
                            ad = ad + 1
                        Case 1
                            ie = ie + 1
                    End Select
                    ew = ew + 1
                End While
                ' zz starts at 0 and rises for every line, kept or not, so it is the line's
                ' 1-based position in ListBox1, written as five digits such as 第00007位.
                zz = zz + 1

                ' Both conditions must hold, so index 0 in ComboBox44 keeps only lines with no
                ' number in category 0.
                If ad = ComboBox44.SelectedIndex And ie = ComboBox45.SelectedIndex Then
                    ListBox2.Items.Add("第" & zz.ToString("00000") & "位 " & str)
                End If
            Next
        Else
            MessageBox.Show("リストにデータが登録されていません。", "リストエラー", MessageBoxButtons.OK, MessageBoxIcon.Exclamation)
        End If
    End Sub

    ''' <summary>
    ''' Saves ListBox2 as shown, one item per line with its position prefix, and overwrites the
    ''' chosen file; the suggested name is Form1.saikou plus 2, followed by _master2.
    ''' </summary>
    Private Sub Button5_Click(sender As Object, e As EventArgs) Handles Button5.Click
        SFD1.FileName = (Form1.saikou + 2).ToString & "_master2"
        Dim ssx2 As DialogResult = SFD1.ShowDialog()
        If ssx2 = Windows.Forms.DialogResult.OK Then
            Dim xfilename As String = SFD1.FileName
            Dim sw As New StreamWriter(xfilename, False, System.Text.Encoding.GetEncoding(65001))

            Dim j As Integer
            For j = 0 To ListBox2.Items.Count - 1
                sw.WriteLine(ListBox2.Items(j))
            Next
            sw.Close()
        End If

    End Sub

    ''' <summary>
    ''' Compares the six numbers of every DGV1 row with those of every later row. The numbers each
    ''' pair shares go to the _1 file, and a tally of the overlap sizes for each row goes to both
    ''' files.
    ''' </summary>
    Private Sub Button6_Click(sender As Object, e As EventArgs) Handles Button6.Click
        With SFD1
            .FileName = ((Form1.saikou + 2).ToString + "_master3")
        End With
        Dim ssx1 As DialogResult = SFD1.ShowDialog()
        If ssx1 = Windows.Forms.DialogResult.OK Then
            ' Any extension in the chosen name is dropped and _1.txt and _2.txt are appended, so
            ' both files are created beside the chosen path and overwrite any existing files.
            Dim bs As String = Path.Combine(Path.GetDirectoryName(SFD1.FileName), System.IO.Path.GetFileNameWithoutExtension(SFD1.FileName))
            Dim sw1 As New StreamWriter(bs & "_1" & ".txt", False, System.Text.Encoding.GetEncoding(65001))
            Dim sw2 As New StreamWriter(bs & "_2" & ".txt", False, System.Text.Encoding.GetEncoding(65001))

            Dim i As Integer
            Dim num(5), step1 As Integer
            Dim numz() As Integer
            Dim stx(6) As Integer

            ' Each cell in the first six columns must convert to an integer; an empty or
            ' non-numeric cell throws.
            For i = 0 To Form1.DGV1.Rows.Count - 1
                ' ReDim gives fresh zeroed arrays, so stx counts only the comparisons for the
                ' current row.
                ReDim num(5)
                ReDim stx(6)
                num(0) = Form1.DGV1.Item(0, i).Value.ToString
                num(1) = Form1.DGV1.Item(1, i).Value.ToString
                num(2) = Form1.DGV1.Item(2, i).Value.ToString
                num(3) = Form1.DGV1.Item(3, i).Value.ToString
                num(4) = Form1.DGV1.Item(4, i).Value.ToString
                num(5) = Form1.DGV1.Item(5, i).Value.ToString

                Dim je As Integer = i + 1


                Dim str As String
                ' Labels count down from Rows.Count, so with 10 rows, row 0 is 第0010回 and row 9 is
                ' 第0001回.
                Dim xy As New System.Text.StringBuilder("第" & (Form1.DGV1.Rows.Count - i).ToString("0000") & "回類似抽選")
                sw1.WriteLine(xy.ToString)


                ' Only rows after i are compared, so each pair is reported once, under the earlier
                ' row; the last row gets a header and an all-zero summary.
                Do While je < Form1.DGV1.Rows.Count
                    ReDim numz(5)
                    numz(0) = Form1.DGV1.Item(0, je).Value.ToString
                    numz(1) = Form1.DGV1.Item(1, je).Value.ToString
                    numz(2) = Form1.DGV1.Item(2, je).Value.ToString
                    numz(3) = Form1.DGV1.Item(3, je).Value.ToString
                    numz(4) = Form1.DGV1.Item(4, je).Value.ToString
                    numz(5) = Form1.DGV1.Item(5, je).Value.ToString


                    Dim step2 As Integer
                    step2 = 0 : step1 = 0 : str = ""
                    ' step1 ends as the number of num values found anywhere in numz, from 0 to 6,
                    ' and a value repeated in num counts each time. Example: num 1,5,12,20,33,40
                    ' against numz 5,7,12,21,33,42 gives str "05,12,33" and step1 3.
                    Do While step2 < 6
                        Select Case num(step2)
                            Case numz(0), numz(1), numz(2), numz(3), numz(4), numz(5)
                                If str.Length = 0 Then
                                    str = num(step2).ToString("00")
                                Else
                                    str = str & "," & num(step2).ToString("00")
                                End If
                                step1 = step1 + 1

                        End Select
                        step2 = step2 + 1
                    Loop
                    ' stx has seven slots, so every possible step1 from 0 to 6 has a bucket.
                    stx(step1) = stx(step1) + 1
                    ' With 10 rows and je = 3 this writes "0007,05,12,33"; a pair with no shared
                    ' numbers writes "0007," with an empty list.
                    sw1.WriteLine((Form1.DGV1.Rows.Count - je).ToString("0000") & "," & str)
                    je = je + 1
                Loop


                ' The seven figures count the later rows that shared 0, 1, ... 6 numbers with this
                ' row, so they add up to Rows.Count - i - 1.
                sw1.WriteLine("----類似結果(" & stx(0).ToString & "," & stx(1).ToString & "," & stx(2).ToString & "," & stx(3).ToString _
                             & "," & stx(4).ToString & "," & stx(5).ToString & "," & stx(6).ToString & ")----")
                ' The _2 file gets one line per row, joining the header and the summary without
                ' the per-pair lines.
                sw2.WriteLine("第" & (Form1.DGV1.Rows.Count - i).ToString("0000") & "回類似抽選" & "----類似結果(" & stx(0).ToString & "," & stx(1).ToString _
                                & "," & stx(2).ToString & "," & stx(3).ToString & "," & stx(4).ToString & "," & stx(5).ToString & "," & stx(6).ToString & ")----")
            Next

            ' Closing flushes the buffered output to both files.
            sw1.Close()
            sw2.Close()

        End If
    End Sub
End Class
