''' <summary>
''' Opens the チェックツール form from Form1 and drives its features. It filters loaded prediction files by
''' number groups and saves the result. It exports draw-by-draw similarity, ranks numbers by the 次出率
''' form's rates, exports those rates and the latest draw, and reports the latest draw's place in
''' Form1's list. Each test starts Form1 on generated draws, sometimes with chosen draws written
''' over, so that expected lines can be worked out by hand.
''' </summary>
Public Class CheckToolTests

    ' The designer hides the menu item; shown, it opens the tool.
    Private Shared Function Open(ByVal f As LOTO6.Form1) As LOTO6.チェックツール
        f.チェックツールToolStripMenuItem.Visible = True
        f.チェックツールToolStripMenuItem.PerformClick()
        ' Returns the project's default instance of the tool form, the one the tests press buttons
        ' on.
        Return Global.LOTO6.My.MyProject.Forms.チェックツール
    End Function

    <Fact>
    Public Sub APredictionFileFiltersByGroupsAndSaves()
        Dim saved As String = Path.Combine(UI.Folder, "tool-source.txt")
        Dim kept As String = Path.Combine(UI.Folder, "tool-kept.txt")
        File.Delete(kept)
        File.WriteAllLines(saved, {"第301回予想数字", "01,02,03,04,05,06", "01,02,03,11,12,13", "11,12,13,14,15,16"}, Encoding.UTF8)
        UI.Run(Sub()
                   Dim c As LOTO6.チェックツール = Open(UI.Start(UI.Draws(300)))
                   ' Before any file is loaded, filtering reports that the list is empty.
                   Assert.Contains("リストにデータが登録されていません", UI.Said(Sub() c.Button4.PerformClick()))
                   UI.AnswerFile(saved)
                   c.Button1.PerformClick()
                   UI.AnswerFile(saved)
                   ' Loading the same three-line file through Button1 and then Button2 gives six
                   ' entries, so the second load adds to the first. The heading line is not
                   ' counted.
                   c.Button2.PerformClick()
                   Assert.Equal(6, c.ListBox1.Items.Count)
                   ' Group A is 1 to 10, group B 11 to 20; a line must hold three of each.
                   For n As Integer = 1 To 43
                       CType(c.Controls.Find("ComboBox" & n, True)(0), ComboBox).SelectedIndex = If(n <= 10, 0, If(n <= 20, 1, 2))
                   Next
                   c.ComboBox44.SelectedIndex = 3
                   c.ComboBox45.SelectedIndex = 3
                   c.Button4.PerformClick()
                   Assert.Equal({"第00002位 01,02,03,11,12,13", "第00005位 01,02,03,11,12,13"}, UI.Lines(c.ListBox2))
                   UI.AnswerFile(kept)
                   c.Button5.PerformClick()
                   ' The saved file matches the kept list line for line, with no heading.
                   Assert.Equal(UI.Lines(c.ListBox2), File.ReadAllLines(kept))
                   c.Button3.PerformClick()
                   Assert.Empty(c.ListBox1.Items)
                   Assert.Empty(c.ListBox2.Items)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheSimilarityExportComparesEachDrawWithTheEarlierOnes()
        Dim name As String = Path.Combine(UI.Folder, "similar.txt")
        Dim draws As List(Of String) = UI.Draws(300).ToList()
        draws(300) = "300,01,02,03,04,05,06,07"
        ' Draw 299 shares 01, 02 and 03 with draw 300, which gives the second line of similar_1.
        draws(299) = "299,01,02,03,40,41,42,43"
        UI.Run(Sub()
                   Dim c As LOTO6.チェックツール = Open(UI.Start(draws.ToArray()))
                   UI.AnswerFile(name)
                   c.Button6.PerformClick()
                   ' Button6 writes two files named from the chosen name with _1 and _2 added, and
                   ' the latest draw comes first.
                   Dim all() As String = File.ReadAllLines(Path.Combine(UI.Folder, "similar_1.txt"))
                   Dim summary() As String = File.ReadAllLines(Path.Combine(UI.Folder, "similar_2.txt"))
                   ' There is one summary line per draw. Substring(1, 4) is the draw number after
                   ' 第, so draw 300's counts must sum to 299.
                   Assert.Equal(300, summary.Length)
                   ' 600 is two lines for each of the 300 draws. 44850 = 299 + 298 + … + 0 is one
                   ' line for each earlier draw, draw 1 having none.
                   Assert.Equal(300 * 2 + 300 * 299 \ 2, all.Length)
                   Assert.Equal({"第0300回類似抽選", "0299,01,02,03"}, all.Take(2))
                   ' Each draw's summary counts the earlier draws by numbers shared.
                   Assert.All(summary, Sub(s) Assert.Equal(CInt(s.Substring(1, 4)) - 1, s.Split("("c)(1).TrimEnd(")"c, "-"c).Split(","c).Sum(Function(x) CInt(x))))
               End Sub)
    End Sub

    <Fact>
    Public Sub TheNextRateRankingAndTheExportsReadTheLatestDraw()
        ' Few draws, so that 次出率 shows "－" (0%) in the latest draw's rows; that draw holds 43.
        Dim draws As List(Of String) = UI.Draws(100, seed:=3).ToList()
        draws(100) = "100,05,11,19,27,36,43,02"
        Dim rates As String = Path.Combine(UI.Folder, "rates.txt")
        Dim latest As String = Path.Combine(UI.Folder, "latest.txt")
        File.Delete(rates)
        File.Delete(latest)
        UI.Run(Sub()
                   Dim f As LOTO6.Form1 = UI.Start(draws.ToArray())
                   Dim c As LOTO6.チェックツール = Open(f)
                   c.Button9.PerformClick()
                   Dim n As LOTO6.次出率 = Global.LOTO6.My.MyProject.Forms.次出率
                   ' cells(x) reads column x, which stands for number x + 1, in the six rows of
                   ' the latest draw's numbers (row d - 1 for number d).
                   Dim cells As Func(Of Integer, IEnumerable(Of String)) = Function(x) {5, 11, 19, 27, 36, 43}.Select(Function(d) n.DGV1(x, d - 1).Value.ToString)
                   Assert.Contains("－", Enumerable.Range(0, 43).SelectMany(cells))
                   ' Summed rates, highest first; equal sums put the higher number first.
                   Dim ranked() As String = Enumerable.Range(0, 43).OrderByDescending(Function(x) cells(x).Sum(Function(v) If(v = "－", 0, CInt(v.Split("("c, "%"c)(1))))).ThenByDescending(Function(x) x).Select(Function(x) (x + 1).ToString("00")).ToArray()
                   ' The rate is the text between the first '(' and the '%', and a '－' cell counts
                   ' as 0. TextBox1 holds the ten top numbers in rank order and TextBox5 the ten
                   ' last, lowest first.
                   Assert.Equal(String.Join(",", ranked.Take(10)), c.TextBox1.Text)
                   Assert.Equal(String.Join(",", ranked.Reverse().Take(10)), c.TextBox5.Text)
                   UI.AnswerFile(rates)
                   c.Button11.PerformClick()
                   Dim lines() As String = File.ReadAllLines(rates)
                   ' There are six lines, one per number of the latest draw, each holding a rate
                   ' for all 43 numbers. Every value is written as digits and %, so a '－' cell is
                   ' not exported as the dash.
                   Assert.Equal(6, lines.Length)
                   Assert.All(lines, Sub(l) Assert.Equal(43, l.Split(","c).Length))
                   Assert.All(lines.SelectMany(Function(l) l.Split(","c)), Sub(v) Assert.Matches("^\d+%$", v))
                   UI.AnswerFile(latest)
                   c.Button8.PerformClick()
                   ' The latest-draw export writes the numbers without leading zeros, and the
                   ' bonus 02 appears as 2.
                   Assert.Equal("100回,5,11,19,27,36,43,2", File.ReadAllLines(latest)(0))
               End Sub)
    End Sub

    <Fact>
    Public Sub TheRankOfTheLatestDrawFollowsTheLastRun()
        Dim draws() As String = UI.Draws(300)
        Dim latest() As Integer = draws(300).Split(","c).Skip(1).Take(6).Select(Function(x) CInt(x)).ToArray()
        UI.Run(Sub()
                   Dim f As LOTO6.Form1 = UI.Start(draws)
                   ' Every combination of eight numbers, the latest draw among them, is ranked.
                   Dim used As List(Of Integer) = latest.Concat(Enumerable.Range(1, 43).Except(latest).Take(2)).ToList()
                   ' used holds the latest six numbers plus the two lowest other numbers. Eight
                   ' ticked numbers give C(8,6) = 28 combinations, under the 500 asked for.
                   For n As Integer = 1 To 43
                       CType(f.Controls.Find("CheckBox" & n, True)(0), CheckBox).Checked = used.Contains(n)
                   Next
                   For n As Integer = 1 To 9
                       CType(f.Controls.Find("ComboBox" & n, True)(0), ComboBox).SelectedIndex = 0
                   Next
                   UI.Predict(f, 0, 500).Close()
                   Dim line As String = String.Join(",", latest.Select(Function(x) x.ToString("00")))
                   Dim position As Integer = Array.IndexOf(UI.Lines(f.ListBox1), line)
                   Assert.True(position >= 0)
                   Dim c As LOTO6.チェックツール = Open(f)
                   ' Button12 reports the latest draw's place in the list just made, counted from
                   ' 1, hence position + 1.
                   Assert.Contains(":" & (position + 1) & "位", UI.Said(Sub() c.Button12.PerformClick()))
               End Sub)
    End Sub
End Class
