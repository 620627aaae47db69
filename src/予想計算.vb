' Ranks six-number combinations of 1 to 43 for Form1 and lists the best of them there. Load, on
' the UI thread, copies Form1's switches, offsets, filter settings and statistics tables, scores
' each number (keisan), may shrink the pool of usable numbers by that score (ichch), and fixes
' per-position limits (saikouti) and weights (osusume) before starting BackgroundWorker1. The
' worker builds strictly ascending combinations depth-first through keisan01 to keisan015, sharing
' honnsuu, iChNo and the ok flag with the filters com0 to com4, so a rejected prefix is never
' extended. keisan02 scores each surviving combination and appends it to kekka.dat and junni.dat,
' paired by the line counter YNO. When the worker ends, the UI thread sorts kekka.dat by score,
' adds the top entries to Form1's list boxes and, if the settings file asks, saves them to a text
' file.
Imports System.Text
Imports System.IO
Public Class 予想計算
    ''' <summary>
    ''' Switches copied from Form1 in CHBoxLoad: indices 1 to 43 mark the numbers the enumeration
    ''' may use (iCh skips the others), and 46, 47 and 48 turn the cycle, next-draw and
    ''' concentration factors of keisan on or off. ichch may rewrite 1 to 43 on this copy.
    ''' </summary>
    Public CHBox(48) As Boolean
    ''' <summary>
    ''' Offsets from Form1: Tar(1) to Tar(43) are added directly to each number's score; Tar(46) and
    ''' Tar(48) are added as a tenth, and Tar(47) is added to the percentage before dividing by 100
    ''' for latest-draw numbers and as a tenth for the others.
    ''' </summary>
    Public Tar(48) As Integer
    ''' <summary>
    ''' Filter settings read by com0 to com4: Com(1) consecutive pairs, Com(2) shared last digit,
    ''' Com(3) shared tens digit, Com(4) overlap with a past row, Com(5) to Com(9) the five number
    ''' bands. In com1 to com4 a value of 0 switches the filter off.
    ''' </summary>
    Public Com(9) As Integer
    ''' <summary>
    ''' Last list index hyouji fills up to: the combinations already in Form1.ListBox1 plus the
    ''' count asked for in TextBox1, as set in CHBoxLoad.
    ''' </summary>
    Public Max As Integer
    ''' <summary>
    ''' Statistics tables replaced by Form1's arrays in Load, so the declared bounds here do not
    ''' limit them. keisan02 divides rentaihyou entries by zensyutu(n, 1) of an anchor number,
    ''' keisan divides jisyutuhyou(o, i) by zensyutu(i, 1), and zensyutu(i, 0) tells how many
    ''' entries of syuukihyou row i the cycle factor sums.
    ''' </summary>
    Public rentaihyou(44, 43) As Integer
    Public syuukihyou(1, 1) As Integer
    Public jisyutuhyou(44, 43) As Integer
    Public renzokuhyou(1, 1) As Integer
    Public zensyutu(43, 1) As Integer
    ''' <summary>
    ''' Used only by listhyouji: each junni entry is "value,index" and the index selects the text in
    ''' suuji to list.
    ''' </summary>
    Public suuji() As String
    Public junni() As String
    ''' <summary>
    ''' kekka.dat gets one line per accepted combination, "score,line number", and junni.dat gets
    ''' that combination's numbers on the line with that number; both sit in the application folder.
    ''' </summary>
    Public suujikekka As String = GetAppPath() & "\kekka.dat"
    Public junnikekka As String = GetAppPath() & "\junni.dat"
    ''' <summary>
    ''' Only the existence of this file is checked, by Label2_Click, before the factor export is
    ''' offered. The ini file is read after the run to decide on automatic saving.
    ''' </summary>
    Public master As String = GetAppPath() & "\master.dll"
    Public ini As String = GetAppPath() & "\data\settei2.ini"
    ''' <summary>
    ''' Encoded score per number, at index number − 1: the score times 100 as an Integer, times 100
    ''' again, plus the number (minus it when negative), so one value sorts by score and still
    ''' carries its number. kakuritu holds the same values as Double.
    ''' </summary>
    Public No1(42) As Integer
    Public kakuritu(42) As Double
    ''' <summary>
    ''' Per-number values for Label2_Click's export, index number − 1: columns 0 to 3 hold renzoku,
    ''' kouki, syuuki and syuutyoudo from keisan, column 4 the score times 100 before the number is
    ''' added.
    ''' </summary>
    Public sv(42, 4) As Double
    ''' <summary>
    ''' Shared verdict of the filters: each enumeration level sets it True before coms, any com may
    ''' set it False, coms stops at the first False, and keisan02 writes only while it is True.
    ''' </summary>
    Public ok As Boolean
    ''' <summary>
    ''' DM is saikouti's row counter; DM1 to DM6 hold the largest value seen in each of DGV1's first
    ''' six columns and serve as the last value each enumeration level tries.
    ''' </summary>
    Public DM As Integer
    Public DM1 As Integer
    Public DM2 As Integer
    Public DM3 As Integer
    Public DM4 As Integer
    Public DM5 As Integer
    Public DM6 As Integer
    ''' <summary>
    ''' Weight per number, at index number − 1: the matching TrackBar's value plus 6. keisan02 adds
    ''' the product of a combination's six weights to its score.
    ''' </summary>
    Public osus(42) As Integer
    ''' <summary>
    ''' Position currently being filled, 0 to 5: it tells iCh which slot to advance and tells com1
    ''' to com4 how many positions hold numbers.
    ''' </summary>
    Public iChNo As Integer
    ''' <summary>
    ''' The combination under construction, in ascending order; positions after the current level
    ''' are 0 while that level runs.
    ''' </summary>
    Public honnsuu(5) As Integer
    ''' <summary>
    ''' Number of combinations written so far, which is also the junni.dat line index of the next
    ''' one and the value stored beside its score in kekka.dat; Timer1 shows it as progress.
    ''' </summary>
    Public YNO As Integer
    Public lotomin As Double
    ''' <summary>
    ''' Lines of kekka.dat and junni.dat loaded by sort: list1 is reordered by score, list2 stays in
    ''' file order so list2(n) is the combination written as number n.
    ''' </summary>
    Public list1() As String
    Public list2() As String
    ''' <summary>
    ''' Start time of Load, for the elapsed time shown at the end; tise counts Timer1's one-second
    ''' ticks, and sel takes the first settings line after an automatic save.
    ''' </summary>
    Public time As DateTime
    Public sel As String
    Public tise As Integer
    ''' <summary>
    ''' Form1's draw grid, taken on the UI thread: com4 runs on the worker, where Form1 would be a
    ''' new, empty default instance.
    ''' </summary>
    Public kakoDGV As DataGridView = Form1.DGV1

    ''' <summary>
    ''' Folder of the executing assembly; the path fields above are built from it when the form is
    ''' created.
    ''' </summary>
    Public Shared Function GetAppPath() As String
        Return Path.GetDirectoryName(Reflection.Assembly.GetExecutingAssembly.Location)
    End Function

    ''' <summary>
    ''' Prepares everything on the UI thread in an order the later steps need: the tables before
    ''' keisan, keisan's No1 before ichch, and ichch's CHBox changes, saikouti's limits and
    ''' osusume's weights before the worker reads them.
    ''' </summary>
    Private Sub 予想計算_Load(ByVal sender As Object, ByVal e As System.EventArgs) Handles MyBase.Load
        time = DateTime.Now
        Timer1.Interval = 1000
        Timer1.Start()

        ' Mode 4 skips the computation entirely: the worker is never started and only the elapsed
        ' time is shown.
        If Form1.ComboBox11.SelectedIndex = 4 Then
            Panel1.Visible = False
            Dim time1 As DateTime = DateTime.Now
            Dim sabun As TimeSpan = time1.Subtract(time)
            Label2.Text = "計算時間 " & sabun.TotalSeconds.ToString("0.00") & "秒"
            Exit Sub
        End If

        ' Results are appended, and kekka.dat existing at completion means at least one
        ' combination passed. So files from a previous run must go first.
        File.Delete(suujikekka)
        ' File.Delete does nothing when the file is absent, so a first run passes here.
        File.Delete(junnikekka)

        ' The text is converted to Integer implicitly, so text that is not a number throws;
        ' CHBoxLoad sets Max again.
        Max = Form1.TextBox1.Text

        CHBoxLoad()

        ' Tables from the last completed run are reused while CB1's selection matches the one
        ' recorded at completion.
        If Form1.CB1CH = Form1.CB1.SelectedIndex Then
            ' Clone gives this form its own arrays, so nothing done here changes Form1's tables.
            rentaihyou = Form1.rentaihyou.Clone
            syuukihyou = Form1.syuukihyou.Clone
            jisyutuhyou = Form1.jisyutuhyou.Clone
            renzokuhyou = Form1.renzokuhyou.Clone
            zensyutu = Form1.zensyutu.Clone
        Else
            ' Runs when CB1's selection differs from the one recorded at the last completion.
            kousin01()
        End If
        ' keisan must run before ichch, which ranks numbers by the No1 values it fills.
        keisan()
        Select Case Form1.ComboBox11.SelectedIndex
            Case 1, 2, 3
                ichch()
        End Select
        ' The limits must be set before RunWorkerAsync, since every enumeration level reads them.
        saikouti()
        osusume()
        ' Returns at once; keisan01 runs on the worker, and results are handled in
        ' RunWorkerCompleted.
        BackgroundWorker1.RunWorkerAsync()
    End Sub

    ''' <summary>
    ''' Copies the values element by element into this form's arrays, so ichch can rewrite CHBox(1)
    ''' to CHBox(43) without touching Form1's boxes. Max becomes the requested count plus the
    ''' entries already listed, because String plus Integer is numeric addition here: "5" and 3
    ''' entries give 8.
    ''' </summary>
    Private Sub CHBoxLoad()
        Max = Form1.TextBox1.Text + Form1.ListBox1.Items.Count
        Dim i As Integer
        For i = 1 To 48
            CHBox(i) = Form1.CHBox(i)
        Next
        For i = 1 To 48
            Tar(i) = Form1.Tar(i)
        Next
        For i = 1 To 9
            Com(i) = Form1.Com(i)
        Next
    End Sub

    ''' <summary>
    ''' Each of the four forms is shown and closed at once, before the tables are copied from Form1,
    ''' so whatever they run when shown has finished before the copy is taken.
    ''' </summary>
    Private Sub kousin01()
        連帯率.Show()
        連帯率.Close()
        連続率.Show()
        連続率.Close()
        次出率.Show()
        次出率.Close()
        周期.Show()
        周期.Close()
        rentaihyou = Form1.rentaihyou.Clone
        syuukihyou = Form1.syuukihyou.Clone
        jisyutuhyou = Form1.jisyutuhyou.Clone
        renzokuhyou = Form1.renzokuhyou.Clone
        zensyutu = Form1.zensyutu.Clone
    End Sub

    ''' <summary>
    ''' Scores each number from 1 to 43 against the latest draw, row 0 of DGV1. Numbers in that draw
    ''' get the consecutive factor renzoku, the others the next-draw factor kouki; the cycle factor
    ''' syuuki and the concentration factor syuutyoudo apply to ticked numbers. Results go to sv for
    ''' export and, encoded, to No1 and kakuritu.
    ''' </summary>
    Private Sub keisan()
        Dim renzoku As Double
        Dim syuutyoudo As Double
        Dim syuuki As Double
        Dim kouki As Double
        Dim o1 As Integer = Form1.DGV1(0, 0).Value.ToString
        Dim o2 As Integer = Form1.DGV1(1, 0).Value.ToString
        Dim o3 As Integer = Form1.DGV1(2, 0).Value.ToString
        Dim o4 As Integer = Form1.DGV1(3, 0).Value.ToString
        Dim o5 As Integer = Form1.DGV1(4, 0).Value.ToString
        Dim o6 As Integer = Form1.DGV1(5, 0).Value.ToString
        Dim BB As Integer = Form1.TextBox1.Text
        For i As Integer = 1 To 43
            ' Each number starts from zero factors; an unticked number keeps them.
            renzoku = 0 : kouki = 0 : syuuki = 0 : syuutyoudo = 0
            ' An unticked number skips every factor, so its score is only Tar(i).
            If CHBox(i) Then
                Select Case i
                    ' When i is one of the latest six numbers, the consecutive factor is read from
                    ' DGV21 and kouki stays 0.
                    Case o1, o2, o3, o4, o5, o6
                        Select Case CHBox(47)
                            Case True
                                Dim o As Integer
                                Select Case i
                                    Case o1
                                        o = 0
                                    Case o2
                                        o = 1
                                    Case o3
                                        o = 2
                                    Case o4
                                        o = 3
                                    Case o5
                                        o = 4
                                    Case o6
                                        o = 5
                                End Select
                                ' Row 0 of the number's DGV21 column holds its run state: "非連続"
                                ' counts as 1, otherwise the first character is the count. The
                                ' percentage then comes from row count + 1, between "(" and "%": a
                                ' cell "x(25%)" with Tar(47) = 5 gives renzoku 0.30.
                                Dim rennzokusuu As String = Form1.DGV21(o, 0).Value.ToString
                                Dim no As Integer
                                If rennzokusuu = "非連続" Then
                                    no = 1
                                Else
                                    no = rennzokusuu.Substring(0, 1)
                                End If
                                Dim p As Integer = 0
                                ' When that row is missing, or its text is at most one character
                                ' long, p stays 0 and only Tar(47) counts.
                                If Form1.DGV21.Rows.Count > no + 1 Then
                                    Dim row11 As New StringBuilder(Form1.DGV21(o, no + 1).Value.ToString)
                                    If row11.ToString.Length > 1 Then
                                        Dim row12() As String = row11.ToString.Split("(")
                                        Dim row13() As String = row12(1).Split("%")
                                        p = row13(0)
                                    End If
                                End If
                                renzoku = ((p + Tar(47)) / 100)
                                sv(i - 1, 0) = renzoku
                                kouki = 0
                                syuuki = 0
                                Exit Select
                            Case False
                                ' With this factor switched off, latest-draw numbers lose 100
                                ' through renzoku, while the others lose 50 through the halved
                                ' kouki.
                                renzoku = -100
                                kouki = 0
                                syuuki = 0
                                sv(i - 1, 0) = -100
                                Exit Select
                        End Select
                    Case Else
                        Select Case CHBox(47)
                            Case True
                                ' kouki sums, over the latest six numbers o, jisyutuhyou(o, i)
                                ' divided by zensyutu(i, 1): counts 3, 1, 0, 2, 0, 0 against 10
                                ' give 0.6, and Tar(47) / 10 is added.
                                Dim jisyutu1 As Integer = jisyutuhyou(o1, i)
                                Dim jisyutu2 As Integer = jisyutuhyou(o2, i)
                                Dim jisyutu3 As Integer = jisyutuhyou(o3, i)
                                Dim jisyutu4 As Integer = jisyutuhyou(o4, i)
                                Dim jisyutu5 As Integer = jisyutuhyou(o5, i)
                                Dim jisyutu6 As Integer = jisyutuhyou(o6, i)
                                Dim jisyutubunbo As Integer = zensyutu(i, 1)
                                Dim jisyutu1ritu As Double = (jisyutu1 / jisyutubunbo)
                                Dim jisyutu2ritu As Double = (jisyutu2 / jisyutubunbo)
                                Dim jisyutu3ritu As Double = (jisyutu3 / jisyutubunbo)
                                Dim jisyutu4ritu As Double = (jisyutu4 / jisyutubunbo)
                                Dim jisyutu5ritu As Double = (jisyutu5 / jisyutubunbo)
                                Dim jisyutu6ritu As Double = (jisyutu6 / jisyutubunbo)
                                Dim jisyutugoukei As Double = (jisyutu1ritu + jisyutu2ritu + jisyutu3ritu + jisyutu4ritu + jisyutu5ritu + jisyutu6ritu)
                                kouki = jisyutugoukei + Tar(47) / 10
                                sv(i - 1, 1) = kouki
                                renzoku = 0
                                Exit Select
                            Case False
                                kouki = -100
                                sv(i - 1, 1) = -100
                                renzoku = 0
                                Exit Select
                        End Select
                End Select
                ' With CHBox(46) off, the cycle factor is −100, which costs the number 50 after
                ' halving with kouki.
                Select Case CHBox(46)
                    Case True
                        Dim jisyutugoukei As Integer = 0
                        Dim y As Integer = 0
                        Select Case i
                            Case o1, o2, o3, o4, o5, o6
                                jisyutugoukei = 0
                            Case Else
                                ' Sums the first zensyutu(i, 0) entries of this number's row in
                                ' syuukihyou, those that a short range has. Numbers from the
                                ' latest draw contribute 0, leaving only Tar(46) / 10.
                                Do Until y >= zensyutu(i, 0) Or y > UBound(syuukihyou, 2)
                                    Dim jisyutu21 As Integer = syuukihyou(i, y)
                                    jisyutugoukei = jisyutugoukei + jisyutu21
                                    y = y + 1
                                Loop
                        End Select
                        Dim jisyutubunbo As Integer = zensyutu(i, 1)
                        ' Example: a sum of 4 over zensyutu(i, 1) = 20 gives 0.2, and Tar(46) / 10
                        ' is added.
                        syuuki = (jisyutugoukei / jisyutubunbo) + Tar(46) / 10
                        sv(i - 1, 2) = syuuki
                        Exit Select
                    Case False
                        syuuki = -100
                        sv(i - 1, 2) = -100
                        Exit Select
                End Select

                Select Case CHBox(48)
                    Case True
                        ' Row 1 of the number's DGV22 column starts with a rank followed by "位";
                        ' dou = 43 − rank, so rank 1 gives 42 / 86 ≈ 0.488 and rank 43 gives 0,
                        ' before Tar(48) / 10 is added.
                        Dim row1 As New StringBuilder(Form1.DGV22(i - 1, 1).Value.ToString)
                        Dim row3() As String = row1.ToString.Split("位")
                        Dim dou As Integer = 43 - row3(0)
                        syuutyoudo = ((dou / (43 * 2)) + Tar(48) / 10)
                        sv(i - 1, 3) = syuutyoudo
                        Exit Select
                    Case False
                        ' Unlike the other factors, switching this one off gives 0, not −100.
                        syuutyoudo = 0
                        sv(i - 1, 3) = 0
                        Exit Select
                End Select
            End If
            ' The next-draw and cycle factors are averaged, and the per-number offset is Tar(i).
            ' Example: 0 + (1.2 + 0.8) / 2 + 0 + 0.44 = 1.44.
            Dim kakurituko As Double = (renzoku + (kouki + syuuki) / 2 + Tar(i) + syuutyoudo)
            ' Conversion to Integer rounds to the nearest whole number, so the score keeps two
            ' decimals: 1.44 becomes 144.
            Dim kakuritu10000 As Integer = kakurituko * 100
            sv(i - 1, 4) = kakuritu10000
            Dim kakurituNo1 As Integer
            ' The number goes in the last two digits, with the score's sign: 144 for number 7
            ' gives 14407, −200 gives −20007. Since the number is at most 43, dividing the
            ' absolute value by 100 leaves a fraction of at most .43, which conversion to Integer
            ' drops, giving back the score.
            If kakuritu10000 < 0 Then
                kakurituNo1 = (kakuritu10000 * 100) - i
            Else
                kakurituNo1 = (kakuritu10000 * 100) + i
            End If
            No1(i - 1) = kakurituNo1
            kakuritu(i - 1) = kakurituNo1
        Next
    End Sub

    ''' <summary>
    ''' Turns each number's slider into a weight, slider value plus 6: a slider at 0 gives 6, one at
    ''' 4 gives 10.
    ''' </summary>
    Private Sub osusume()
        osus(0) = Form1.TrackBar1.Value + 6
        osus(1) = Form1.TrackBar2.Value + 6
        osus(2) = Form1.TrackBar3.Value + 6
        osus(3) = Form1.TrackBar4.Value + 6
        osus(4) = Form1.TrackBar5.Value + 6
        osus(5) = Form1.TrackBar6.Value + 6
        osus(6) = Form1.TrackBar7.Value + 6
        osus(7) = Form1.TrackBar8.Value + 6
        osus(8) = Form1.TrackBar9.Value + 6
        osus(9) = Form1.TrackBar10.Value + 6
        osus(10) = Form1.TrackBar11.Value + 6
        osus(11) = Form1.TrackBar12.Value + 6
        osus(12) = Form1.TrackBar13.Value + 6
        osus(13) = Form1.TrackBar14.Value + 6
        osus(14) = Form1.TrackBar15.Value + 6
        osus(15) = Form1.TrackBar16.Value + 6
        osus(16) = Form1.TrackBar17.Value + 6
        osus(17) = Form1.TrackBar18.Value + 6
        osus(18) = Form1.TrackBar19.Value + 6
        osus(19) = Form1.TrackBar20.Value + 6
        osus(20) = Form1.TrackBar21.Value + 6
        osus(21) = Form1.TrackBar22.Value + 6
        osus(22) = Form1.TrackBar23.Value + 6
        osus(23) = Form1.TrackBar24.Value + 6
        osus(24) = Form1.TrackBar25.Value + 6
        osus(25) = Form1.TrackBar26.Value + 6
        osus(26) = Form1.TrackBar27.Value + 6
        osus(27) = Form1.TrackBar28.Value + 6
        osus(28) = Form1.TrackBar29.Value + 6
        osus(29) = Form1.TrackBar30.Value + 6
        osus(30) = Form1.TrackBar31.Value + 6
        osus(31) = Form1.TrackBar32.Value + 6
        osus(32) = Form1.TrackBar33.Value + 6
        osus(33) = Form1.TrackBar34.Value + 6
        osus(34) = Form1.TrackBar35.Value + 6
        osus(35) = Form1.TrackBar36.Value + 6
        osus(36) = Form1.TrackBar37.Value + 6
        osus(37) = Form1.TrackBar38.Value + 6
        osus(38) = Form1.TrackBar39.Value + 6
        osus(39) = Form1.TrackBar40.Value + 6
        osus(40) = Form1.TrackBar41.Value + 6
        osus(41) = Form1.TrackBar42.Value + 6
        osus(42) = Form1.TrackBar43.Value + 6
    End Sub

    ''' <summary>
    ''' Scans DGV1 from row DM onward, keeping the largest value of each of the first six columns;
    ''' on a new form DM and DM1 to DM6 start at 0. The enumeration never tries a value above these
    ''' limits in that position.
    ''' </summary>
    Private Sub saikouti()
        Do Until DM >= Form1.DGV1.Rows.Count
            Dim o1 As Integer = Form1.DGV1(0, DM).Value.ToString
            Dim o2 As Integer = Form1.DGV1(1, DM).Value.ToString
            Dim o3 As Integer = Form1.DGV1(2, DM).Value.ToString
            Dim o4 As Integer = Form1.DGV1(3, DM).Value.ToString
            Dim o5 As Integer = Form1.DGV1(4, DM).Value.ToString
            Dim o6 As Integer = Form1.DGV1(5, DM).Value.ToString
            If DM1 < o1 Then
                DM1 = o1
            End If
            If DM2 < o2 Then
                DM2 = o2
            End If
            If DM3 < o3 Then
                DM3 = o3
            End If
            If DM4 < o4 Then
                DM4 = o4
            End If
            If DM5 < o5 Then
                DM5 = o5
            End If
            If DM6 < o6 Then
                DM6 = o6
            End If
            DM = DM + 1
        Loop
    End Sub

    ''' <summary>
    ''' Top level of the enumeration, on the worker thread: walks the first position from 1 to DM1
    ''' and hands each usable number to keisan011, which fills the next position and so on down to
    ''' keisan015.
    ''' </summary>
    Private Sub keisan01()
        Dim honn As Integer = 1
        Do Until honn > DM1
            ok = True
            honnsuu(0) = honn
            iChNo = 0
            iCh()
            ' honn follows iCh's skip, so the loop resumes after the number actually chosen; when
            ' iCh returns 44 the DM1 test below stops the descent and the loop ends.
            honn = honnsuu(0)
            com0()
            If honnsuu(0) <= DM1 Then
                keisan011()
            End If
            honn = honn + 1
        Loop
    End Sub

    ''' <summary>
    ''' Fills position 1 with each usable number above position 0, up to DM2, and descends only when
    ''' coms accepts the prefix. Every filter's count only grows as positions are added, so a
    ''' rejected prefix could not pass later and no longer combination starting with it is tried.
    ''' </summary>
    Private Sub keisan011()
        Dim honn As Integer = honnsuu(0) + 1
        Do Until honn > DM2
            ok = True
            honnsuu(1) = honn
            ' Later positions are cleared so com0's band counts see no stale numbers and com2 and
            ' com3 can take the empty slots off hon(0).
            honnsuu(2) = 0
            honnsuu(3) = 0
            honnsuu(4) = 0
            honnsuu(5) = 0
            iChNo = 1
            iCh()
            coms()
            If ok = True Then
                honn = honnsuu(1)
                If honnsuu(1) <= DM2 Then
                    keisan012()
                End If
            End If
            honn = honn + 1
            ok = True
        Loop
    End Sub

    ''' <summary>
    ''' Same step as keisan011 for position 2, limited by DM3.
    ''' </summary>
    Private Sub keisan012()
        Dim honn As Integer = honnsuu(1) + 1
        Do Until honn > DM3
            ok = True
            honnsuu(2) = honn
            honnsuu(3) = 0
            honnsuu(4) = 0
            honnsuu(5) = 0
            iChNo = 2
            iCh()
            coms()
            If ok = True Then
                honn = honnsuu(2)
                If honnsuu(2) <= DM3 Then
                    keisan013()
                End If
            End If
            honn = honn + 1
        Loop
    End Sub

    ''' <summary>
    ''' Same step for position 3, limited by DM4; from the next level on, com4 also compares against
    ''' past rows.
    ''' </summary>
    Private Sub keisan013()
        Dim honn As Integer = honnsuu(2) + 1
        Do Until honn > DM4
            ok = True
            honnsuu(3) = honn
            honnsuu(4) = 0
            honnsuu(5) = 0
            iChNo = 3
            iCh()
            coms()
            If ok = True Then
                honn = honnsuu(3)
                If honnsuu(3) <= DM4 Then
                    keisan014()
                End If
            End If
            honn = honn + 1
        Loop
    End Sub

    ''' <summary>
    ''' Same step for position 4, limited by DM5.
    ''' </summary>
    Private Sub keisan014()
        Dim honn As Integer = honnsuu(3) + 1
        Do Until honn > DM5
            ok = True
            honnsuu(4) = honn
            honnsuu(5) = 0
            iChNo = 4
            iCh()
            coms()
            If ok = True Then
                honn = honnsuu(4)
                If honnsuu(4) <= DM5 Then
                    keisan015()
                End If

            End If
            honn = honn + 1
        Loop
    End Sub

    ''' <summary>
    ''' Fills the last position, limited by DM6; each accepted full combination goes to keisan02 to
    ''' be scored and written.
    ''' </summary>
    Private Sub keisan015()
        Dim honn As Integer = honnsuu(4) + 1
        Do Until honn > DM6
            ok = True
            honnsuu(5) = honn
            iChNo = 5
            iCh()
            coms()
            If ok = True Then
                honn = honnsuu(5)
                If honnsuu(5) <= DM6 Then
                    coms()
                    keisan02()
                End If
            End If
            honn = honn + 1
        Loop
    End Sub

    ''' <summary>
    ''' Scores one full combination by chaining anchors: the best-scored number is the first anchor,
    ''' and in five rounds each remaining number is weighted by its score and by rentaihyou against
    ''' the anchors so far, the top one becoming the next anchor. Each round's top value feeds gou,
    ''' which is written with the numbers.
    ''' </summary>
    Private Sub keisan02()
        If ok = True Then
            Dim listno(5) As Integer

            ' listcopy keeps the six encoded scores in position order; listno is sorted and
            ' reversed so listno(0) is the highest.
            listno(0) = No1(honnsuu(0) - 1)
            listno(1) = No1(honnsuu(1) - 1)
            listno(2) = No1(honnsuu(2) - 1)
            listno(3) = No1(honnsuu(3) - 1)
            listno(4) = No1(honnsuu(4) - 1)
            listno(5) = No1(honnsuu(5) - 1)

            Dim hyou As Integer

            Dim listcopy() As Integer = listno.Clone
            Array.Sort(listno)
            Array.Reverse(listno)
            ' Decodes the best entry: listmae2 is its score and listmae1 its number, the first
            ' anchor. Example: 14407 gives score 144 and number 7.
            Dim listmae2 As Integer = Math.Abs(listno(0)) / 100
            Dim listmae1 As Integer = Math.Abs(listno(0)) - listmae2 * 100

            For i1 As Integer = 0 To 4
                If listmae1 = listcopy(i1) Then
                    hyou = i1
                End If
            Next

            ' Entries read "value,number" with the value padded to seven digits, so for
            ' non-negative values below ten million the string sort follows the value:
            ' "0000144,07" sorts above "0000096,12".
            Dim list1() As String = New String(5) {}
            For i1 As Integer = 0 To 5
                Dim honn As Integer = honnsuu(i1)
                Select Case honn
                    Case listmae1
                        ' An anchor gets an empty placeholder, which sorts below every entry,
                        ' zero and negative scores too, so it is never taken as the next anchor.
                        list1(i1) = ""
                    Case Else
                        Dim tensuu As Integer = listcopy(i1) / 100
                        Dim no2 As Integer = Math.Abs(listcopy(i1)) - Math.Abs(tensuu * 100)
                        ' Percentage of the anchor's zensyutu(anchor, 1) that rentaihyou(anchor,
                        ' n) makes up: 6 of 30 gives 20, so a score of 144 gives 2880.
                        Dim kakuritu1 As Double = (rentaihyou(listmae1, no2) / zensyutu(listmae1, 1)) * 100
                        Dim gouka As Double = tensuu * kakuritu1
                        list1(i1) = gouka.ToString("0000000") & "," & no2.ToString("00")
                        Exit Select
                End Select
            Next
            Array.Sort(list1)
            Array.Reverse(list1)
            ' The top entry gives the second anchor yobimae and its value yobino1.
            Dim yobi() As String = list1(0).Split(",")
            Dim yobino1 As Double = yobi(0)
            Dim yobimae As Integer = yobi(1)

            ' Each remaining number is now scored against both anchors, using rentaihyou(number,
            ' anchor) rounded to whole percentages, and the product decides the third anchor.
            Dim list2() As String = New String(5) {}
            For i1 As Integer = 0 To 5
                Dim honn As Integer = honnsuu(i1)
                Select Case honn
                    Case listmae1, yobimae
                        list2(i1) = ""
                    Case Else
                        Dim tensuu As Integer = listcopy(i1) / 100
                        Dim no2 As Integer = Math.Abs(listcopy(i1)) - Math.Abs(tensuu * 100)
                        Dim kakuritu1 As Integer = (rentaihyou(no2, listmae1) / zensyutu(listmae1, 1)) * 100
                        Dim kakuritu2 As Integer = (rentaihyou(no2, yobimae) / zensyutu(yobimae, 1)) * 100
                        Dim gouka As Double = (CDbl(tensuu) * kakuritu1 * kakuritu2)
                        list2(i1) = gouka.ToString("0000000") & "," & no2.ToString("00")
                        Exit Select
                End Select
            Next
            Array.Sort(list2)
            Array.Reverse(list2)
            Dim yobi2() As String = list2(0).Split(",")
            Dim yobino2 As Double = yobi2(0)
            Dim yobimae2 As Integer = yobi2(1)

            ' Each further round excludes one more anchor, so round five has a single candidate
            ' and every number of the combination is an anchor exactly once.
            Dim list3() As String = New String(5) {}
            For i1 As Integer = 0 To 5
                Dim honn As Integer = honnsuu(i1)
                Select Case honn
                    Case listmae1, yobimae, yobimae2
                        list3(i1) = ""
                    Case Else
                        Dim tensuu As Integer = listcopy(i1) / 100
                        Dim no2 As Integer = Math.Abs(listcopy(i1)) - Math.Abs(tensuu * 100)
                        Dim kakuritu1 As Integer = (rentaihyou(no2, listmae1) / zensyutu(listmae1, 1)) * 100
                        Dim kakuritu2 As Integer = (rentaihyou(no2, yobimae) / zensyutu(yobimae, 1)) * 100
                        Dim kakuritu3 As Integer = (rentaihyou(no2, yobimae2) / zensyutu(yobimae2, 1)) * 100
                        Dim gouka As Double = (CDbl(tensuu) * kakuritu1 * kakuritu2 * kakuritu3)
                        list3(i1) = gouka.ToString("0000000") & "," & no2.ToString("00")
                        Exit Select
                End Select
            Next
            Array.Sort(list3)
            Array.Reverse(list3)
            Dim yobi3() As String = list3(0).Split(",")
            Dim yobino3 As Double = yobi3(0)
            Dim yobimae3 As Integer = yobi3(1)

            Dim list4() As String = New String(5) {}
            For i1 As Integer = 0 To 5
                Dim honn As Integer = honnsuu(i1)
                Select Case honn
                    Case listmae1, yobimae, yobimae2, yobimae3
                        list4(i1) = ""
                    Case Else
                        Dim tensuu As Integer = listcopy(i1) / 100
                        Dim no2 As Integer = Math.Abs(listcopy(i1)) - Math.Abs(tensuu * 100)
                        Dim kakuritu1 As Integer = (rentaihyou(no2, listmae1) / zensyutu(listmae1, 1)) * 100
                        Dim kakuritu2 As Integer = (rentaihyou(no2, yobimae) / zensyutu(yobimae, 1)) * 100
                        Dim kakuritu3 As Integer = (rentaihyou(no2, yobimae2) / zensyutu(yobimae2, 1)) * 100
                        Dim kakuritu4 As Integer = (rentaihyou(no2, yobimae3) / zensyutu(yobimae3, 1)) * 100
                        Dim gouka As Double = (CDbl(tensuu) * kakuritu1 * kakuritu2 * kakuritu3 * kakuritu4)
                        list4(i1) = gouka.ToString("0000000") & "," & no2.ToString("00")
                        Exit Select
                End Select
            Next
            Array.Sort(list4)
            Array.Reverse(list4)
            Dim yobi4() As String = list4(0).Split(",")
            Dim yobino4 As Double = yobi4(0)
            Dim yobimae4 As Integer = yobi4(1)

            Dim list5() As String = New String(5) {}
            For i1 As Integer = 0 To 5
                Dim honn As Integer = honnsuu(i1)
                Select Case honn
                    Case listmae1, yobimae, yobimae2, yobimae3, yobimae4
                        list5(i1) = ""
                    Case Else
                        Dim tensuu As Integer = listcopy(i1) / 100
                        Dim no2 As Integer = Math.Abs(listcopy(i1)) - Math.Abs(tensuu * 100)
                        Dim kakuritu1 As Integer = (rentaihyou(no2, listmae1) / zensyutu(listmae1, 1)) * 100
                        Dim kakuritu2 As Integer = (rentaihyou(no2, yobimae) / zensyutu(yobimae, 1)) * 100
                        Dim kakuritu3 As Integer = (rentaihyou(no2, yobimae2) / zensyutu(yobimae2, 1)) * 100
                        Dim kakuritu4 As Integer = (rentaihyou(no2, yobimae3) / zensyutu(yobimae3, 1)) * 100
                        Dim kakuritu5 As Integer = (rentaihyou(no2, yobimae4) / zensyutu(yobimae4, 1)) * 100
                        Dim gouka As Double = (CDbl(tensuu) * kakuritu1 * kakuritu2 * kakuritu3 * kakuritu4 * kakuritu5)
                        list5(i1) = gouka.ToString("0000000") & "," & no2.ToString("00")
                        Exit Select
                End Select
            Next
            Array.Sort(list5)
            Array.Reverse(list5)
            Dim yobi5() As String = list5(0).Split(",")
            Dim yobino5 As Double = yobi5(0)
            Dim yobimae5 As Integer = yobi5(1)

            ' Numbers are padded to two digits, so the string order used by sorter and Reverser
            ' matches numeric order: "03,…" sorts before "12,…".
            Dim hyouka As New StringBuilder(honnsuu(0).ToString("00") & "," & honnsuu(1).ToString("00") _
                                                & "," & honnsuu(2).ToString("00") & "," & honnsuu(3).ToString("00") _
                                                & "," & honnsuu(4).ToString("00") & "," & honnsuu(5).ToString("00"))
            ' Product of the six slider weights: all sliders at 0 give 6 to the sixth power,
            ' 46656.
            Dim osusume As Integer = osus(honnsuu(0) - 1) * osus(honnsuu(1) - 1) * osus(honnsuu(2) - 1) * osus(honnsuu(3) - 1) * osus(honnsuu(4) - 1) * osus(honnsuu(5) - 1)
            ' Divides after each step (10, 100, up to 100000) to keep the product of the anchor
            ' scores in range. The anchor scores are read back as Double, so the products keep
            ' their size. osusume is added on top.
            Dim gou As Double = (listmae2 * yobino1) / 10 * yobino2 / 100 * yobino3 / 1000 * yobino4 / 10000 * yobino5 / 100000 + osusume

            ' Appends, so each combination adds one line to each file. The score is padded to
            ' fifteen integer digits so sort's string order follows its size for non-negative
            ' values.
            Dim sw As New StreamWriter(suujikekka, True, System.Text.Encoding.GetEncoding(65001))
            Dim kakuritu As New StringBuilder(gou.ToString("000000000000000.00") & "," & YNO.ToString("000000"))
            sw.WriteLine(kakuritu)
            sw.Close()
            Dim sw2 As New StreamWriter(junnikekka, True, System.Text.Encoding.GetEncoding(65001))
            sw2.WriteLine(hyouka.ToString)
            sw2.Close()

            ' Incremented only after both lines are written, so the number in a kekka.dat line is
            ' the index of its combination in junni.dat.
            YNO = YNO + 1
        End If
    End Sub

    ''' <summary>
    ''' For modes 1 to 3, narrows the usable numbers to a pool taken from the score ranking, its
    ''' size worked out from Max.
    ''' </summary>
    Private Sub ichch()
        Dim no As Integer
        ' Only the ticked numbers are ranked.
        Dim kyousei1() As Integer = No1.Where(Function(x, n) CHBox(n + 1)).ToArray()
        Array.Sort(kyousei1)
        ' kyousei1 is ascending by encoded score. Modes 2 and 3 keep that order; mode 1 reverses
        ' it so the highest scores (the likeliest numbers) come first.
        Select Case Form1.ComboBox11.SelectedIndex
            Case 2, 3
                Array.Sort(kyousei1)
            Case 1
                Array.Reverse(kyousei1)
        End Select
        ' honketa is no · (no − 1) · … · (no − 5) / 720, the number of six-number sets from no
        ' numbers; no counts down from 43 until that count no longer exceeds Max. Example: Max =
        ' 10 stops after the value 7 for no = 7, leaving no = 6.
        no = 43
        Dim honketa As Integer = 6096454
        Do Until honketa <= Max
            honketa = (no * (no - 1) * (no - 2) * (no - 3) / 100 * (no - 4) * (no - 5) / 7.2)
            no = no - 1
        Loop

        ' Modes 1 and 2 then use no + 5 numbers from one end of the ranking, 11 in the example
        ' above; mode 3 uses (no + 4) / 2 from each end, 5 in that example.
        Select Case Form1.ComboBox11.SelectedIndex
            Case 0, 1, 2
                no = no + 5
            Case 3
                no = (no + 4) / 2
        End Select

        ' Marks the first no entries of the ranking as selectable and clears the rest, so the
        ' enumeration only visits these numbers. Unticked numbers stay cleared.
        For i2 As Integer = 1 To kyousei1.Length
            Dim i3 As Integer = Math.Abs(kyousei1(i2 - 1) / 100)
            Dim i4 As Integer = Math.Abs(kyousei1(i2 - 1)) - i3 * 100
            If i2 <= no Then
                CHBox(i4) = True
            Else
                CHBox(i4) = False
            End If
        Next
        ' Marks the same count again from the other end of the ranking without clearing anything,
        ' so both extremes stay selectable: with no = 5, the five lowest and the five highest.
        If Form1.ComboBox11.SelectedIndex = 3 Then
            Array.Reverse(kyousei1)
            For i2 As Integer = 1 To kyousei1.Length
                Dim i5 As Integer = Math.Abs(kyousei1(i2 - 1) / 100)
                Dim i6 As Integer = Math.Abs(kyousei1(i2 - 1)) - i5 * 100
                If i2 <= no Then
                    CHBox(i6) = True
                End If
            Next
        End If
    End Sub

    ''' <summary>
    ''' Moves honnsuu(iChNo) forward in place to the first number at or after its current value
    ''' whose CHBox is ticked: with 5 and 6 unticked, 5 becomes 7.
    ''' </summary>
    Private Sub iCh()
        Dim hon As Integer
        Dim tyu As Boolean
        hon = honnsuu(iChNo)
        tyu = False
        Do Until tyu = True
            If CHBox(hon) = True Then
                tyu = True
                honnsuu(iChNo) = hon
            Else
                If CHBox(hon) = False Then
                    hon = hon + 1
                End If
            End If
            ' Stops at the first selectable number, or past 43 with no selectable number left:
            ' hon (44) is stored then, and the callers' DM limits end that level's loop.
            If hon > 43 Then
                tyu = True
                honnsuu(iChNo) = hon
            End If
        Loop
    End Sub

    ''' <summary>
    ''' Sorts junni in descending order and, from the current ListBox1 count up to Max, lists the
    ''' suuji entry that each junni entry's second field points to. Max is raised by one first and
    ''' stays raised.
    ''' </summary>
    Private Sub listhyouji()
        Array.Sort(junni)
        Array.Reverse(junni)
        Dim i As Integer = Form1.ListBox1.Items.Count
        Max = Max + 1
        Do Until i >= Max
            Dim row As String = junni(i)
            Dim row1() As String = row.Split(",")
            Dim no As Integer = row1(1)
            Form1.ListBox1.Items.Add(suuji(no))
            Form1.ListBox3.Items.Add(suuji(no))
            i = i + 1
        Loop
    End Sub

    ''' <summary>
    ''' Runs the filters in a fixed order and stops at the first rejection; com4, which scans every
    ''' row of kakoDGV, runs last.
    ''' </summary>
    Private Sub coms()
        If ok = True Then com0()
        If ok = True Then com1()
        If ok = True Then com2()
        If ok = True Then com3()
        If ok = True Then com4()
    End Sub

    ''' <summary>
    ''' Counts the filled positions in the bands 1–10, 11–20, 21–30, 31–40 and 41–43; a 0 in an
    ''' empty position falls in none.
    ''' </summary>
    Private Sub com0()
        Dim tyu As Integer
        Dim iti As Integer
        Dim nizyu As Integer
        Dim sanzyu As Integer
        Dim siizyu As Integer
        Dim gozyu As Integer

        Do Until tyu >= 6
            Select Case honnsuu(tyu)
                Case 1 To 10
                    iti = iti + 1
                    Exit Select
                Case 11 To 20
                    nizyu = nizyu + 1
                    Exit Select
                Case 21 To 30
                    sanzyu = sanzyu + 1
                    Exit Select
                Case 31 To 40
                    siizyu = siizyu + 1
                    Exit Select
                Case 41 To 43
                    gozyu = gozyu + 1
                    Exit Select
            End Select
            tyu = tyu + 1
        Loop
        ' A setting k from 1 to 5 rejects k or more numbers in the band, 6 only rejects all six;
        ' for 41–43 the top setting 3 rejects all three. Example: Com(5) = 2 rejects once two
        ' numbers lie in 1–10. Other values set no limit.
        Select Case Com(5)
            Case 1
                If iti >= 1 Then
                    ok = False
                End If
            Case 2
                If iti >= 2 Then
                    ok = False
                End If
            Case 3
                If iti >= 3 Then
                    ok = False
                End If
            Case 4
                If iti >= 4 Then
                    ok = False
                End If
            Case 5
                If iti >= 5 Then
                    ok = False
                End If
            Case 6
                If iti = 6 Then
                    ok = False
                End If
        End Select
        Select Case Com(6)
            Case 1
                If nizyu >= 1 Then
                    ok = False
                End If
            Case 2
                If nizyu >= 2 Then
                    ok = False
                End If
            Case 3
                If nizyu >= 3 Then
                    ok = False
                End If
            Case 4
                If nizyu >= 4 Then
                    ok = False
                End If
            Case 5
                If nizyu >= 5 Then
                    ok = False
                End If
            Case 6
                If nizyu = 6 Then
                    ok = False
                End If
        End Select
        Select Case Com(7)
            Case 1
                If sanzyu >= 1 Then
                    ok = False
                End If
            Case 2
                If sanzyu >= 2 Then
                    ok = False
                End If
            Case 3
                If sanzyu >= 3 Then
                    ok = False
                End If
            Case 4
                If sanzyu >= 4 Then
                    ok = False
                End If
            Case 5
                If sanzyu >= 5 Then
                    ok = False
                End If
            Case 6
                If sanzyu = 6 Then
                    ok = False
                End If
        End Select
        Select Case Com(8)
            Case 1
                If siizyu >= 1 Then
                    ok = False
                End If
            Case 2
                If siizyu >= 2 Then
                    ok = False
                End If
            Case 3
                If siizyu >= 3 Then
                    ok = False
                End If
            Case 4
                If siizyu >= 4 Then
                    ok = False
                End If
            Case 5
                If siizyu >= 5 Then
                    ok = False
                End If
            Case 6
                If siizyu = 6 Then
                    ok = False
                End If
        End Select
        Select Case Com(9)
            Case 1
                If gozyu >= 1 Then
                    ok = False
                End If
            Case 2
                If gozyu >= 2 Then
                    ok = False
                End If
            Case 3
                If gozyu = 3 Then
                    ok = False
                End If
        End Select
    End Sub

    ''' <summary>
    ''' Counts every filled adjacent pair that differs by one, not just one unbroken run, starting
    ''' from 1: 1, 2, 5, 6 gives 3. The first pair is always checked, since coms only runs once
    ''' position 1 is filled.
    ''' </summary>
    Private Sub com1()
        If Com(1) > 0 Then
            Dim rennbann As Integer = 1
            If honnsuu(0) + 1 = honnsuu(1) Then
                rennbann = rennbann + 1
            End If
            If iChNo > 1 Then
                If honnsuu(1) + 1 = honnsuu(2) Then
                    rennbann = rennbann + 1
                End If
            End If
            If iChNo > 2 Then
                If honnsuu(2) + 1 = honnsuu(3) Then
                    rennbann = rennbann + 1
                End If
            End If
            If iChNo > 3 Then
                If honnsuu(3) + 1 = honnsuu(4) Then
                    rennbann = rennbann + 1
                End If
            End If
            If iChNo > 4 Then
                If honnsuu(4) + 1 = honnsuu(5) Then
                    rennbann = rennbann + 1
                End If
            End If
            ' A setting k from 1 to 4 rejects a count above k; setting 5 only rejects six numbers
            ' in a row.
            Select Case Com(1)
                Case 1
                    If rennbann > 1 Then
                        ok = False
                    End If
                Case 2
                    If rennbann > 2 Then
                        ok = False
                    End If
                Case 3
                    If rennbann > 3 Then
                        ok = False
                    End If
                Case 4
                    If rennbann > 4 Then
                        ok = False
                    End If
                Case 5
                    If rennbann = 6 Then
                        ok = False
                    End If
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Counts how many filled numbers share a last digit: numbers below 10 are used as they are,
    ''' and larger ones by their second character. Example: 3, 13 and 23 at iChNo 2 put 3 in hon(3),
    ''' so setting 2 rejects them.
    ''' </summary>
    Private Sub com2()
        If Com(2) > 0 Then
            Dim kyousei(5) As Integer
            kyousei(0) = honnsuu(0)
            kyousei(1) = honnsuu(1)
            kyousei(2) = honnsuu(2)
            kyousei(3) = honnsuu(3)
            kyousei(4) = honnsuu(4)
            kyousei(5) = honnsuu(5)
            Dim kyousei1() As Integer = kyousei

            Dim honkazu As Integer
            Dim hon() As Integer = New Integer(9) {}
            If honnsuu(0) > 9 Then
                kyousei1(0) = honnsuu(0).ToString.Substring(1, 1)
            End If
            If honnsuu(1) > 9 Then
                kyousei1(1) = honnsuu(1).ToString.Substring(1, 1)
            End If
            If honnsuu(2) > 9 Then
                kyousei1(2) = honnsuu(2).ToString.Substring(1, 1)
            End If
            If honnsuu(3) > 9 Then
                kyousei1(3) = honnsuu(3).ToString.Substring(1, 1)
            End If
            If honnsuu(4) > 9 Then
                kyousei1(4) = honnsuu(4).ToString.Substring(1, 1)
            End If
            If honnsuu(5) > 9 Then
                kyousei1(5) = honnsuu(5).ToString.Substring(1, 1)
            End If

            hon(kyousei1(0)) = hon(kyousei1(0)) + 1
            hon(kyousei1(1)) = hon(kyousei1(1)) + 1
            hon(kyousei1(2)) = hon(kyousei1(2)) + 1
            hon(kyousei1(3)) = hon(kyousei1(3)) + 1
            hon(kyousei1(4)) = hon(kyousei1(4)) + 1
            hon(kyousei1(5)) = hon(kyousei1(5)) + 1

            ' Empty positions hold 0 and add one each to hon(0); there are 5 − iChNo of them, so
            ' this leaves only the numbers that end in 0.
            hon(0) = hon(0) - (5 - iChNo)

            Array.Sort(hon)
            Array.Reverse(hon)
            honkazu = hon(0)
            ' honkazu is the largest count of numbers sharing one digit. A setting of k (k + 1 以上削除)
            ' rejects the combination once that count exceeds k.
            Select Case Com(2)
                Case 1
                    If honkazu > 1 Then
                        ok = False
                    End If
                Case 2
                    If honkazu > 2 Then
                        ok = False
                    End If
                Case 3
                    If honkazu > 3 Then
                        ok = False
                    End If
                Case 4
                    If honkazu > 4 Then
                        ok = False
                    End If
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Same counting as com2 but by tens digit, with the same rule that setting k rejects a count
    ''' above k. Unlike com0's bands, 10 goes with 11 to 19 here, so 21, 25 and 29 fail setting 2 in
    ''' both filters, but 10, 15 and 19 only in this one.
    ''' </summary>
    Private Sub com3()
        If Com(3) > 0 Then
            Dim kyousei(5) As Integer
            ' Each number is replaced by its tens digit: 1–9 by 0, 10–43 by 1 to 4. Unfilled
            ' positions also give 0 and are taken off hon(0) below.
            kyousei(0) = honnsuu(0) \ 10
            kyousei(1) = honnsuu(1) \ 10
            kyousei(2) = honnsuu(2) \ 10
            kyousei(3) = honnsuu(3) \ 10
            kyousei(4) = honnsuu(4) \ 10
            kyousei(5) = honnsuu(5) \ 10
            Dim kyousei1() As Integer = kyousei
            Dim honkazu As Integer
            Dim hon() As Integer = New Integer(9) {}

            hon(kyousei1(0)) = hon(kyousei1(0)) + 1
            hon(kyousei1(1)) = hon(kyousei1(1)) + 1
            hon(kyousei1(2)) = hon(kyousei1(2)) + 1
            hon(kyousei1(3)) = hon(kyousei1(3)) + 1
            hon(kyousei1(4)) = hon(kyousei1(4)) + 1
            hon(kyousei1(5)) = hon(kyousei1(5)) + 1

            hon(0) = hon(0) - (5 - iChNo)
            Array.Sort(hon)
            Array.Reverse(hon)
            honkazu = hon(0)
            Select Case Com(3)
                Case 1
                    If honkazu > 1 Then
                        ok = False
                    End If
                Case 2
                    If honkazu > 2 Then
                        ok = False
                    End If
                Case 3
                    If honkazu > 3 Then
                        ok = False
                    End If
                Case 4
                    If honkazu > 4 Then
                        ok = False
                    End If
            End Select
        End If
    End Sub

    ''' <summary>
    ''' Compares the combination with every row of kakoDGV once five or six positions are filled,
    ''' keeping the best match score yobi.
    ''' </summary>
    Private Sub com4()
        If iChNo >= 4 Then
            If Com(4) > 0 Then
                Dim kyousei As Integer

                Dim yobi As Integer
                Dim jj As Integer
                Dim kk As Integer
                Do Until jj >= kakoDGV.Rows.Count
                    kk = 0
                    kyousei = 0
                    ' A match in columns 0 to 5 adds 10 and one in column 6 adds 1, so five
                    ' matches among the first six plus column 6 give 51.
                    Do Until kk >= 7
                        Dim o As String = kakoDGV(kk, jj).Value.ToString
                        Select Case o
                            Case honnsuu(0), honnsuu(1), honnsuu(2), honnsuu(3), honnsuu(4), honnsuu(5)
                                If kk < 6 Then
                                    kyousei = kyousei + 10
                                Else
                                    If kk = 6 Then
                                        kyousei = kyousei + 1
                                    End If
                                End If
                        End Select
                        kk = kk + 1
                    Loop
                    If kyousei > yobi Then
                        yobi = kyousei
                    End If
                    jj = jj + 1
                Loop
                ' Setting 1 rejects five or more matches among the first six columns, setting 2
                ' the same plus a column 6 match, setting 3 only exactly six matches among the
                ' first six without one in column 6.
                Select Case Com(4)
                    Case 1
                        If yobi >= 50 Then
                            ok = False
                        End If
                    Case 2
                        If yobi >= 51 Then
                            ok = False
                        End If
                    Case 3
                        If yobi = 60 Then
                            ok = False
                        End If
                End Select
            End If
        End If
    End Sub

    ''' <summary>
    ''' Loads both result files, sized by YNO, then sorts the kekka.dat lines by their padded score:
    ''' descending for modes 0 and 1, ascending otherwise.
    ''' </summary>
    Private Sub sort()
        ReDim list1(YNO - 1)
        ReDim list2(YNO - 1)
        Dim sr As New StreamReader(suujikekka, System.Text.Encoding.GetEncoding(932))
        Dim yy As Integer = 0
        Do Until sr.Peek() = -1
            list1(yy) = sr.ReadLine()
            yy = yy + 1
        Loop
        sr.Close()

        Dim sr1 As New StreamReader(junnikekka, System.Text.Encoding.GetEncoding(932))
        Dim yy1 As Integer = 0
        Do Until sr1.Peek() = -1
            list2(yy1) = sr1.ReadLine()
            yy1 = yy1 + 1
        Loop
        sr1.Close()

        Array.Sort(list1)
        Select Case Form1.ComboBox11.SelectedIndex
            Case 0, 1
                Array.Reverse(list1)
        End Select
    End Sub

    Private Sub hyouji()
        ' Max counts the combinations already listed, so the ranking continues after them.
        Dim IP As Integer = Form1.ListBox1.Items.Count
        Do Until IP >= Max
            ' Fewer combinations than requested may have passed, so indexes at or past YNO are
            ' skipped.
            If IP < YNO Then
                Dim row As String = list1(IP)
                Dim row1() As String = row.Split(",")

                ' The second field is the combination's junni.dat line, which list2 keeps in file
                ' order.
                Dim no As Integer = row1(1)
                Dim num As String = list2(no)

                Form1.ListBox1.Items.Add(num)
                Form1.ListBox3.Items.Add(num)
            End If
            IP = IP + 1
        Loop
        ' Both labels show the total now listed, earlier entries included.
        Form1.Label83.Text = Form1.ListBox1.Items.Count
        Form1.Label87.Text = Form1.ListBox1.Items.Count
    End Sub


    ''' <summary>
    ''' Puts the listed combinations in ascending order.
    ''' </summary>
    Private Sub Button2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button2.Click
        sorter()
    End Sub

    Private Sub Button3_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button3.Click
        ' The text is OK only after the error branch of RunWorkerCompleted; otherwise this button
        ' reverses the order.
        If Button3.Text = "OK" Then
            Me.Close()
            Exit Sub
        End If
        Reverser()
    End Sub

    Private Sub Button1_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Button1.Click
        ' Stores the mode in Form1.title and sets Form1.LoadMost before closing.
        Form1.title = Form1.ComboBox11.SelectedIndex
        Form1.LoadMost = True
        Me.Close()
    End Sub

    ''' <summary>
    ''' The whole enumeration runs here, reading the fields Load prepared and appending to the
    ''' result files.
    ''' </summary>
    Private Sub BackgroundWorker1_DoWork(ByVal sender As Object, ByVal e As System.ComponentModel.DoWorkEventArgs) Handles BackgroundWorker1.DoWork
        keisan01()
    End Sub

    Private Sub BackgroundWorker1_RunWorkerCompleted(ByVal sender As Object, ByVal e As System.ComponentModel.RunWorkerCompletedEventArgs) Handles BackgroundWorker1.RunWorkerCompleted
        Timer1.Stop()
        Panel1.Visible = False
        ' kekka.dat exists only if keisan02 wrote at least one combination. Otherwise, or when the
        ' run failed on the way, the form turns into an error notice, and Button3 becomes OK.
        If e.Error Is Nothing AndAlso System.IO.File.Exists(suujikekka) = True Then
            sort()
            hyouji()
        Else
            Label1.Text = "予想計算出力エラー" & vbCrLf & vbCrLf _
                          & "削除設定等が多く出力されませんでした。" & vbCrLf _
                          & "設定を軽減し、計算を行ってください。"
            Button1.Visible = False
            Button2.Visible = False
            Button3.Text = "OK"
        End If
        ' Recording CB1's selection lets the next Load reuse the copied tables while CB1 is
        ' unchanged.
        Form1.ysoukeisann = False
        Form1.CB1CH = Form1.CB1.SelectedIndex
        Dim time1 As DateTime = DateTime.Now
        Dim sabun As TimeSpan = time1.Subtract(time)
        Dim jikan = New StringBuilder("計算時間 " & sabun.TotalSeconds.ToString("0.00") & "秒")
        Label2.Text = jikan.ToString
        If System.IO.File.Exists(ini) Then
            Dim sr1 As New StreamReader(ini, System.Text.Encoding.GetEncoding(65001))
            Dim settei(3) As String
            settei(0) = sr1.ReadLine()
            settei(1) = sr1.ReadLine()
            settei(2) = sr1.ReadLine()
            settei(3) = sr1.ReadLine()
            Dim P1 As String = settei(0)
            ' Only modes 1, 2 and 3 save the list automatically; other values leave the file
            ' unused.
            Select Case P1
                Case 1, 2, 3
                    Dim P3 As String = settei(3)
                    Select Case P3
                        Case 1
                            sorter()
                        Case 2
                            Reverser()
                    End Select
                    ' A line without a comma is padded to two fields so P2(0) is always present;
                    ' only P2(0) is read below.
                    Dim P2() As String = settei(2).Split(",")
                    If P2.Length = 1 Then
                        Dim firstValue As String = P2(0)
                        ReDim P2(1)
                        P2(0) = firstValue
                        P2(1) = "0"
                    End If
                    Dim youto As String = settei(1) & "\" & (Form1.saikou + 1).ToString & "_" & (Form1.title + 1).ToString & ".txt"
                    If System.IO.File.Exists(youto) Then
                        ' With flag 1, an existing file is kept and a counter is added until the
                        ' name is free: "12_3_1.txt", then "12_3_2.txt".
                        If P2(0) = "1" Then
                            Dim youto1 As String = settei(1) & "\" & (Form1.saikou + 1).ToString & "_" & (Form1.title + 1).ToString
                            Dim yy As Integer = 1
                            Do Until System.IO.File.Exists(youto) = False
                                youto = youto1 & "_" & yy & ".txt"
                                yy = yy + 1
                            Loop
                        End If
                    End If
                    ' Otherwise an existing file is overwritten.
                    Dim sw As New StreamWriter(youto, False, System.Text.Encoding.GetEncoding(65001))
                    Dim i1 As Integer = 0
                    Do Until i1 >= Form1.ListBox1.Items.Count
                        ' A header with the draw number and the mode's label goes above the first
                        ' combination only, and nothing is written below it when the list is
                        ' empty.
                        If i1 = 0 Then
                            Dim yohou As String = ""
                            Select Case Form1.ComboBox11.SelectedIndex
                                Case 0
                                    yohou = "(全組合せランク付け)"
                                Case 1
                                    yohou = "(出やすい数字優先)"
                                Case 2
                                    yohou = "(出にくい数字優先)"
                                Case 3
                                    yohou = "(出やすさ両極優先)"
                                Case 4
                                    yohou = "(ランダム)"
                            End Select
                            Dim gyou As String = "第" & (Form1.saikou + 1).ToString & "回" & "予想数字" & yohou
                            sw.WriteLine(gyou)
                        End If
                        Dim gyou1 As String = Form1.ListBox1.Items(i1)
                        sw.WriteLine(gyou1)
                        i1 = i1 + 1
                    Loop
                    sw.Close()
                    sel = settei(0)
                    Form4.Show()
            End Select
            sr1.Close()
        End If
    End Sub

    ''' <summary>
    ''' Copies ListBox1 into an array, clears both list boxes and refills them in ascending string
    ''' order; the two-digit padding makes that numeric order. An empty list gives an empty array
    ''' and stays empty.
    ''' </summary>
    Private Sub sorter()
        Dim m As Integer = Form1.ListBox1.Items.Count
        Dim ca(m - 1) As String
        Dim ni As Integer = 0
        Do Until ni >= m
            ca(ni) = Form1.ListBox1.Items(ni)
            ni = ni + 1
        Loop
        Form1.ListBox1.Items.Clear()
        Form1.ListBox3.Items.Clear()
        Array.Sort(ca)
        Dim sou As Integer = 0
        Do Until sou >= m
            Form1.ListBox1.Items.Add(ca(sou))
            Form1.ListBox3.Items.Add(ca(sou))
            sou = sou + 1
        Loop
    End Sub

    ''' <summary>
    ''' Same as sorter, but the sorted array is reversed for descending order.
    ''' </summary>
    Private Sub Reverser()
        Dim m As Integer = Form1.ListBox1.Items.Count
        Dim ca(m - 1) As String
        Dim ni As Integer = 0
        Do Until ni >= m
            ca(ni) = Form1.ListBox1.Items(ni)
            ni = ni + 1
        Loop
        Form1.ListBox1.Items.Clear()
        Form1.ListBox3.Items.Clear()
        Array.Sort(ca)
        Array.Reverse(ca)
        Dim sou As Integer = 0
        Do Until sou >= m
            Form1.ListBox1.Items.Add(ca(sou))
            Form1.ListBox3.Items.Add(ca(sou))
            sou = sou + 1
        Loop
    End Sub

    Private Sub Timer1_Tick(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Timer1.Tick
        ' Counts one-second ticks and shows them together with YNO, the number of combinations
        ' written so far.
        tise = tise + 1
        Dim hendou As New StringBuilder(" " & vbCrLf & vbCrLf & "組合せ登録数" & vbCrLf _
                            & vbCrLf & YNO.ToString)
        Dim hendou2 As New StringBuilder("経過時間 " & tise.ToString & "秒")
        Label3.Text = hendou.ToString
        Label4.Text = hendou2.ToString
    End Sub

    ''' <summary>
    ''' Offered only when master.dll exists: saves sv as five sections, each a header followed by
    ''' the 43 values for numbers 1 to 43 in order.
    ''' </summary>
    Private Sub Label2_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label2.Click
        If System.IO.File.Exists(master) Then
            SFD.FileName = Form1.saikou.ToString & "回_確率"
            Dim df As System.Windows.Forms.DialogResult = SFD.ShowDialog()
            If df = Windows.Forms.DialogResult.OK Then
                Dim sw As New StreamWriter(SFD.FileName, False, System.Text.Encoding.GetEncoding(65001))
                Dim yoso(4) As String
                For i As Integer = 0 To 42
                    If i = 0 Then
                        yoso(0) = "-----連続率-----" & vbCrLf & sv(i, 0).ToString
                        yoso(1) = "-----次出率-----" & vbCrLf & sv(i, 1).ToString
                        yoso(2) = "-----周期率-----" & vbCrLf & sv(i, 2).ToString
                        yoso(3) = "-----集中度-----" & vbCrLf & sv(i, 3).ToString
                        yoso(4) = "-----出力度-----" & vbCrLf & sv(i, 4).ToString
                    Else
                        yoso(0) = yoso(0) & vbCrLf & sv(i, 0).ToString
                        yoso(1) = yoso(1) & vbCrLf & sv(i, 1).ToString
                        yoso(2) = yoso(2) & vbCrLf & sv(i, 2).ToString
                        yoso(3) = yoso(3) & vbCrLf & sv(i, 3).ToString
                        yoso(4) = yoso(4) & vbCrLf & sv(i, 4).ToString
                    End If
                Next
                sw.Write(yoso(0) & vbCrLf & yoso(1) & vbCrLf & yoso(2) & vbCrLf _
                & yoso(3) & vbCrLf & yoso(4))
                sw.Close()
            End If
        End If
    End Sub

    ''' <summary>
    ''' Zeroes the per-position limits; each enumeration level ends once it next tests its limit.
    ''' DM, saikouti's row counter, is left as it is.
    ''' </summary>
    Private Sub Label5_Click(ByVal sender As System.Object, ByVal e As System.EventArgs) Handles Label5.Click
        DM1 = 0
        DM2 = 0
        DM3 = 0
        DM4 = 0
        DM5 = 0
        DM6 = 0
    End Sub

    Private Sub Label5_MouseEnter(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label5.MouseEnter
        ' Swaps Label5's image while the pointer is over it; MouseLeave puts the first one back.
        Label5.Image = My.Resources.クローズ2
    End Sub

    Private Sub Label5_MouseLeave(ByVal sender As Object, ByVal e As System.EventArgs) Handles Label5.MouseLeave
        Label5.Image = My.Resources.クローズ
    End Sub


End Class
