Imports System.Text.RegularExpressions

Public Class StatisticsTests

    ' The count in a cell such as "3回 (12%)"; "－" is 0.
    Private Shared Function Count(ByVal cell As Object) As Integer
        Dim s As String = cell.ToString
        ' Splitting on 回 keeps the digits before it, so "3回 (12%)" and "3回(50%)" both give 3; any
        ' cell without 回 counts as 0.
        Return If(s.Contains("回"), CInt(s.Split("回"c)(0)), 0)
    End Function

    <Fact>
    Public Sub EachShowAllOpensItsFullWindowWithTheRangeOfItsGroup()
        ' Each full window takes its range from its group's COB box in Form1: COB1 for 連帯率, COB2
        ' for 次出率, COB3 for 周期 and COB4 for 連続率.
        UI.Run(Sub()
                   Dim f As LOTO6.Form1 = UI.Start(UI.Draws(300))
                   f.TabControl1.SelectedTab = f.TabPage1
                   f.COB1.SelectedIndex = 3
                   f.COB2.SelectedIndex = 2
                   f.Button1.PerformClick()
                   ' The windows are My.Forms default instances, so the test reads the same
                   ' instance that the click opened; this is why UI.Run keeps all window work on
                   ' one thread.
                   Dim r As LOTO6.連帯率 = Global.LOTO6.My.MyProject.Forms.連帯率
                   Assert.Equal(FormWindowState.Normal, r.WindowState)
                   Assert.Equal(3, r.ComboBox1.SelectedIndex)
                   ' There are 43 rows, one for each number from 1 to 43.
                   Assert.Equal(43, r.DGV1.Rows.Count)
                   f.Button2.PerformClick()
                   Dim n As LOTO6.次出率 = Global.LOTO6.My.MyProject.Forms.次出率
                   Assert.Equal(FormWindowState.Normal, n.WindowState)
                   Assert.Equal(2, n.ComboBox1.SelectedIndex)
                   Assert.Equal(43, n.DGV1.Rows.Count)
                   f.COB3.SelectedIndex = 2
                   f.Button3.PerformClick()
                   Dim c As LOTO6.周期 = Global.LOTO6.My.MyProject.Forms.周期
                   Assert.Equal(FormWindowState.Normal, c.WindowState)
                   Assert.Equal(2, c.ComboBox1.SelectedIndex)
                   Assert.True(c.DGV1.Rows.Count > 0)
                   f.TabControl1.SelectedTab = f.TabPage2
                   f.COB4.SelectedIndex = 7
                   f.Button5.PerformClick()
                   Dim s As LOTO6.連続率 = Global.LOTO6.My.MyProject.Forms.連続率
                   Assert.Equal(FormWindowState.Normal, s.WindowState)
                   Assert.Equal(7, s.ComboBox1.SelectedIndex)
                   Assert.True(s.DGV1.Rows.Count > 0)
                   Assert.All({r, n, c, s}, Sub(w) Assert.True(w.Visible))
                   ' Each full window opens in the normal state at 480 by 480, whatever size Form1
                   ' has.
                   Assert.All({r, n, c, s}, Sub(w) Assert.Equal(New Size(480, 480), w.Size))
                   ' Opening all four windows leaves Form1's sec and LoadMost flags false.
                   Assert.False(f.sec)
                   Assert.False(f.LoadMost)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheFullWindowsRecomputeForTheirCountAndRefuseARangeLongerThanIt()
        UI.Run(Sub()
                   Dim f As LOTO6.Form1 = UI.Start(UI.Draws(300))
                   f.TabControl1.SelectedTab = f.TabPage1
                   f.Button2.PerformClick()
                   Dim n As LOTO6.次出率 = Global.LOTO6.My.MyProject.Forms.次出率
                   ' 全て over the first 100 draws: 99 earlier draws of six numbers.
                   n.ComboBox1.SelectedIndex = 0
                   n.TextBox1.Text = "100"
                   ' Said answers every dialog with OK and returns their text, so an empty string
                   ' means the run went through without any message.
                   Assert.Equal("", UI.Said(Sub() n.Button1.PerformClick()))
                   ' Each row header holds its count between "(" and "回", and splitting on both
                   ' characters makes that count item 1 of the result.
                   Assert.Equal(594, Enumerable.Range(0, 43).Sum(Function(r) CInt(n.DGV1.Rows(r).HeaderCell.Value.ToString.Split("("c, "回"c)(1))))
                   Assert.Equal("", UI.Said(Sub() n.Button4.PerformClick()))
                   ' Button4 reorders the rows, and afterwards row 0's header ends with rank 1.
                   Assert.EndsWith("(1位)", n.DGV1.Rows(0).HeaderCell.Value.ToString)
                   n.ComboBox1.SelectedIndex = 1
                   n.TextBox1.Text = "3"
                   ' A range index of 1 with a count of only 3 is refused with a message instead
                   ' of being computed.
                   Assert.Contains("設定回数が不足しています", UI.Said(Sub() n.Button1.PerformClick()))
                   ' The count box keeps to the draws there are.
                   n.TextBox1.Text = "999"
                   Assert.Equal("300", n.TextBox1.Text)
                   f.Button1.PerformClick()
                   Dim p As LOTO6.連帯率 = Global.LOTO6.My.MyProject.Forms.連帯率
                   p.ComboBox1.SelectedIndex = 9
                   p.TextBox1.Text = "150"
                   ' 連帯率 refuses in the same way at index 9 with a count of 150.
                   Assert.Contains("設定回数が不足しています", UI.Said(Sub() p.Button1.PerformClick()))
                   ' 周期 over the first 100 draws, all of them, then the last ten of them.
                   f.Button3.PerformClick()
                   Dim c As LOTO6.周期 = Global.LOTO6.My.MyProject.Forms.周期
                   ' counted adds up the counts in 周期's 43 column headers, read the same way as
                   ' 次出率's row headers.
                   Dim counted As Func(Of Integer) = Function() Enumerable.Range(0, 43).Sum(Function(x) CInt(c.DGV1.Columns(x).HeaderCell.Value.ToString.Split("("c, "回"c)(1)))
                   c.TextBox1.Text = "100"
                   For Each range In {New With {.Index = 0, .Draws = 100}, New With {.Index = 2, .Draws = 10}}
                       c.ComboBox1.SelectedIndex = range.Index
                       Assert.Equal("", UI.Said(Sub() c.Button1.PerformClick()))
                       ' Index 0 covers all 100 draws (600 sightings) and index 2 the last 10 of
                       ' them (60), so the header total follows the range and not the count box.
                       Assert.Equal(range.Draws * 6, counted())
                       ' Each sighting of a number is one gap in its column.
                       Assert.Equal(counted(), c.DGV1.Rows.Cast(Of DataGridViewRow).SelectMany(Function(r) r.Cells.Cast(Of DataGridViewCell)).Sum(Function(x) Count(x.Value)))
                   Next
                   ' Text that is no count is put back to all the draws.
                   f.TabControl1.SelectedTab = f.TabPage2
                   f.Button5.PerformClick()
                   ' Button5 opens 連続率 so that its box can be checked alongside n, p and c, which
                   ' are still open.
                   For Each box As TextBox In {n.TextBox1, p.TextBox1, c.TextBox1, Global.LOTO6.My.MyProject.Forms.連続率.TextBox1}
                       box.Text = "."
                       Assert.Equal("300", box.Text)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub AKnownHistoryGivesTheNextDrawRateAndTheRunsOfANumber()
        ' 1 comes in draws 5, 10, 15, 99 and 100 (the latest); 2 follows it in 6, 16 and 100; 3 comes
        ' in draws 1, 2, 3, 8, 12 and 13. Other numbers fill each draw.
        Dim special As New Dictionary(Of Integer, Integer()) From {{1, {3}}, {2, {3}}, {3, {3}}, {5, {1}}, {6, {2}}, {8, {3}}, {10, {1}}, {12, {3}}, {13, {3}}, {15, {1}}, {16, {2}}, {99, {1}}, {100, {1, 2}}}
        ' UI.Draws(0) returns only the header line, which is reused so that loto.dat keeps its
        ' first row.
        Dim lines As New List(Of String) From {UI.Draws(0)(0)}
        Dim random As New Random(1)
        For d As Integer = 1 To 100
            ' own holds the special numbers of draw d, for example {1, 2} for draw 100, or
            ' nothing.
            Dim own() As Integer = If(special.ContainsKey(d), special(d), {})
            ' Filler numbers come from 4-43, so 1, 2 and 3 appear only where special places them;
            ' 7 - own.Length fillers cover the rest of the six plus the bonus.
            Dim fill() As Integer = Enumerable.Range(4, 40).OrderBy(Function(x) random.Next()).Take(7 - own.Length).ToArray()
            Dim six As List(Of Integer) = own.Concat(fill.Take(6 - own.Length)).OrderBy(Function(x) x).ToList()
            ' The bonus is the last filler and is never among the six. For draw 100, five fillers
            ' are taken: four join 1 and 2, and the fifth becomes the bonus.
            lines.Add(d & "," & String.Join(",", six.Concat({fill.Last()}).Select(Function(x) x.ToString("00"))))
        Next
        UI.Run(Sub()
                   Dim f As LOTO6.Form1 = UI.Start(lines.ToArray())
                   ' 全て: 2 followed 1 in three of the four draws after one with 1.
                   Assert.Equal("3回 (75%)", f.DGV3(1, 0).Value)
                   f.TabControl1.SelectedTab = f.TabPage2
                   f.Button5.PerformClick()
                   Dim s As LOTO6.連続率 = Global.LOTO6.My.MyProject.Forms.連続率
                   ' These counts match the six sightings of 3: draws 1, 8 and 12 open a run, 2
                   ' and 13 are second in a row, and 3 is third; 3/6 = 50%, 2/6 = 33%, 1/6 ≈ 17%.
                   Assert.Equal({"3回(50%)", "2回(33%)", "1回(17%)"}, Enumerable.Range(0, 3).Select(Function(row) s.DGV1(2, row).Value))
                   ' The label shows the average of the last load only.
                   Assert.Single(Regex.Matches(f.Label98.Text, "平均連続率"))
               End Sub)
    End Sub

    <Fact>
    Public Sub TheUpdateButtonsRecomputeWithTheRangeOfTheirGroup()
        ' The last five draws share no number with the draw before.
        Dim draws() As String = UI.Draws(300)
        For d As Integer = 296 To 300
            ' d * 6 - 1776 + 1 is 1 for draw 296 and rises by 6 per draw, so the main numbers are
            ' 1-6, 7-12, 13-18, 19-24 and 25-30, and each bonus equals the next draw's lowest
            ' number.
            draws(d) = d & "," & String.Join(",", Enumerable.Range(d * 6 - 1776 + 1, 7).Select(Function(x) x.ToString("00")))
        Next
        UI.Run(Sub()
                   Dim f As LOTO6.Form1 = UI.Start(draws)
                   f.TabControl1.SelectedTab = f.TabPage1
                   ' 05回: no pair or follow-up can have been counted more than five times.
                   f.COB1.SelectedIndex = 1
                   ' BT1 recomputes DGV2 for COB1's range and BT2 recomputes DGV3 for COB2's
                   ' range, without opening a full window.
                   f.BT1.PerformClick()
                   f.COB2.SelectedIndex = 1
                   f.BT2.PerformClick()
                   For Each grid As DataGridView In {f.DGV2, f.DGV3}
                       Assert.Equal(6, grid.Rows.Count)
                       ' With only five draws in range no cell can count past 5, and cells without
                       ' a count read as 0.
                       Assert.All(grid.Rows.Cast(Of DataGridViewRow).SelectMany(Function(r) r.Cells.Cast(Of DataGridViewCell)), Sub(c) Assert.InRange(Count(c.Value), 0, 5))
                   Next
                   ' saikakoCMB(2) now holds 1, the index just applied from COB2.
                   Assert.Equal(1, f.saikakoCMB(2))
                   ' cycles joins every DGV4 cell in order, so a change in any value changes the
                   ' string.
                   Dim cycles As Func(Of String) = Function() String.Join(";", f.DGV4.Rows.Cast(Of DataGridViewRow).SelectMany(Function(r) r.Cells.Cast(Of DataGridViewCell)).Select(Function(c) c.Value))
                   Dim all As String = cycles()
                   f.COB3.SelectedIndex = 2
                   f.BT3.PerformClick()
                   Assert.Equal(3, f.DGV4.Rows.Count)
                   ' With range index 2, DGV4 keeps its three rows, but its values differ from
                   ' those over the full range.
                   Assert.NotEqual(all, cycles())
                   f.TabControl1.SelectedTab = f.TabPage2
                   ' 05回 holds no run.
                   f.COB4.SelectedIndex = 1
                   f.BT4.PerformClick()
                   Assert.Equal(1, f.saikakoCMB(4))
                   Assert.Equal(2, f.DGV21.Rows.Count)
                   ' No main number carries over from one of the five draws to the next, so the
                   ' average is 0.0%.
                   Assert.EndsWith("平均連続率0.0%", f.Label98.Text)
               End Sub)
    End Sub
End Class
