Imports System.Text.RegularExpressions

''' <summary>
''' Drives prediction runs from Form1 and checks several things: the combinations listed, how
''' counts, priorities, the data range and filters change them, the save made on completion, and
''' sorting and saving of the list.
''' </summary>
Public Class PredictionTests

    ' Six distinct numbers, two digits each, ascending.
    Private Shared Sub AssertCombinations(ByVal lines() As String, ByVal count As Integer)
        Assert.Equal(count, lines.Length)
        ' The list must hold exactly count lines, all of them different.
        Assert.Equal(count, lines.Distinct().Count())
        For Each s As String In lines
            Assert.Matches("^\d\d(,\d\d){5}$", s)
            Dim n() As Integer = s.Split(","c).Select(Function(x) CInt(x)).ToArray()
            ' Sorting and removing duplicates must leave the sequence unchanged, so the six
            ' numbers are strictly ascending. That is why only the first and last need the range
            ' check.
            Assert.Equal(n.OrderBy(Function(x) x).Distinct(), n)
            Assert.InRange(n(0), 1, 43)
            Assert.InRange(n(5), 1, 43)
        Next
    End Sub

    <Fact>
    Public Sub RunsListTheRequestedCombinationsInEachMode()
        UI.Run(Sub()
                   Dim f As LOTO6.Form1 = UI.Start(UI.Draws(300))
                   ' Modes 1, 2 and 4 are run in turn. Button6 clears the list before each, so
                   ' each run counts from 0.
                   For Each mode As Integer In {1, 2, 4}
                       f.Button6.PerformClick()
                       Assert.Equal("0", f.Label87.Text)
                       Dim p As LOTO6.予想計算 = UI.Predict(f, mode, 5)
                       ' Only the numbers that the run kept are placed (ランダム draws in Form1).
                       If mode < 4 Then Assert.All(UI.Lines(f.ListBox1).SelectMany(Function(s) s.Split(","c)), Sub(n) Assert.True(p.CHBox(CInt(n)), n))
                       p.Close()
                       AssertCombinations(UI.Lines(f.ListBox1), 5)
                       ' ListBox3 must mirror ListBox1 line for line.
                       Assert.Equal(UI.Lines(f.ListBox1), UI.Lines(f.ListBox3))
                       Assert.Equal("5", f.Label83.Text)
                       Assert.Equal("5", f.Label87.Text)
                   Next
                   ' A second run adds to the list.
                   UI.Predict(f, 1, 3).Close()
                   ' 5 + 3 = 8 after the second run.
                   AssertCombinations(UI.Lines(f.ListBox1), 8)
                   f.Button6.PerformClick()
                   Assert.Empty(f.ListBox1.Items)
                   Assert.Empty(f.ListBox3.Items)
                   ' With use box 47 off every number carries -100 in one factor: the scores turn large and negative.
                   f.CheckBox47.Checked = False
                   UI.Predict(f, 1, 5).Close()
                   AssertCombinations(UI.Lines(f.ListBox1), 5)
               End Sub)
    End Sub

    <Fact>
    Public Sub SavedPredictionsReadBackIntoTheResultCheck()
        Dim file As String = Path.Combine(UI.Folder, "saved.txt")
        IO.File.Delete(file)
        UI.Run(Sub()
                   Dim f As LOTO6.Form1 = UI.Start(UI.Draws(300))
                   Dim p As LOTO6.予想計算 = UI.Predict(f, 2, 6)
                   ' Button2 sorts the list ascending by ordinal comparison, and Button3 sorts it
                   ' descending.
                   p.Button2.PerformClick()
                   Assert.Equal(UI.Lines(f.ListBox1).OrderBy(Function(x) x, StringComparer.Ordinal), UI.Lines(f.ListBox1))
                   p.Button3.PerformClick()
                   Assert.Equal(UI.Lines(f.ListBox1).OrderByDescending(Function(x) x, StringComparer.Ordinal), UI.Lines(f.ListBox1))
                   p.Close()
                   UI.AnswerFile(file)
                   f.Button7.PerformClick()
                   ' 301 is one past the 300 draws, and mode 2 gives the 出にくい数字優先 heading.
                   Assert.Equal("第301回予想数字(出にくい数字優先)", IO.File.ReadAllLines(file)(0))
                   f.TabControl1.SelectedTab = f.TabPage3
                   UI.AnswerFile(file)
                   f.Button15.PerformClick()
                   ' The result-check tab reads the saved file back to the same lines, with the
                   ' heading dropped.
                   Assert.Equal(UI.Lines(f.ListBox1), UI.Lines(f.ListBox2))
               End Sub)
    End Sub

    <Fact>
    Public Sub ACompletedRunSavesWhereTheExitSettingsSay()
        Dim folder As String = Path.Combine(UI.Folder, "auto")
        ' A fresh empty folder means the file names asserted below come from these two runs alone.
        If Directory.Exists(folder) Then Directory.Delete(folder, True)
        Directory.CreateDirectory(folder)
        UI.Run(Sub()
                   Dim f As LOTO6.Form1 = UI.Start(UI.Draws(300))
                   f.終了設定ToolStripMenuItem.PerformClick()
                   Dim s As LOTO6.Form3 = Global.LOTO6.My.MyProject.Forms.Form3
                   s.ComboBox1.SelectedIndex = 1
                   s.TextBox1.Text = folder
                   s.CheckBox1.Checked = True
                   s.ComboBox2.SelectedIndex = 1
                   s.Button1.PerformClick()
                   ' The Form3 choices are stored in settei2.ini as four lines, with the folder
                   ' second.
                   Assert.Equal({"1", folder, "1", "1"}, File.ReadAllLines(Path.Combine(UI.Data, "settei2.ini")))
                   For run As Integer = 1 To 2
                       Dim p As LOTO6.予想計算 = UI.Predict(f, 1, 4)
                       ' After each completed run exactly one Form4 must be open, since Single
                       ' fails on none or on several. Its Button1 is pressed before the predict
                       ' form is closed.
                       Dim notice As Form = Application.OpenForms.Cast(Of Form).Single(Function(x) TypeOf x Is LOTO6.Form4)
                       CType(notice, LOTO6.Form4).Button1.PerformClick()
                       p.Close()
                   Next
                   ' Ascending, and the second run kept the first file.
                   Dim first() As String = File.ReadAllLines(Path.Combine(folder, "301_2.txt"))
                   Assert.Equal("第301回予想数字(出やすい数字優先)", first(0))
                   Assert.Equal(first.Skip(1).OrderBy(Function(x) x, StringComparer.Ordinal), first.Skip(1))
                   ' The first file holds the heading and the first run's 4 lines. The list is not
                   ' cleared between runs, so 301_2_1.txt holds the heading and 4 + 4 = 8 lines.
                   Assert.Equal(5, first.Length)
                   Assert.Equal(9, File.ReadAllLines(Path.Combine(folder, "301_2_1.txt")).Length)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheCountBoxTakesDigitsOnlyWithinItsLimits()
        UI.Run(Sub()
                   Dim f As LOTO6.Form1 = UI.Start(UI.Draws(300))
                   f.TextBox1.Text = ""
                   ' Empty text is turned into 0.
                   Assert.Equal("0", f.TextBox1.Text)
                   f.TextBox1.Text = "9999999"
                   ' 6096454 is C(43,6), the number of six-number combinations of 1 to 43. A
                   ' larger entry is cut down to it.
                   Assert.Equal("6096454", f.TextBox1.Text)
                   f.TextBox1.Text = "."
                   ' A lone "." is not a number and turns into 0.
                   Assert.Equal("0", f.TextBox1.Text)
                   Dim letter As New KeyPressEventArgs("a"c)
                   ' OnKeyPress is protected, so reflection raises it. Handled set to True means
                   ' the letter is rejected.
                   GetType(Control).GetMethod("OnKeyPress", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.TextBox1, {letter})
                   Assert.True(letter.Handled)
               End Sub)
    End Sub

    <Fact>
    Public Sub ThePriorityOfANumberRaisesThatNumber()
        Dim favoured() As Integer = {3, 10, 17, 24, 31, 38}
        UI.Run(Sub()
                   Dim f As LOTO6.Form1 = UI.Start(UI.Draws(300))
                   For n As Integer = 1 To 43
                       ' The six favoured numbers get +5 and all the others -5.
                       CType(f.Controls.Find("TrackBar" & n, True)(0), TrackBar).Value = If(favoured.Contains(n), 5, -5)
                   Next
                   ' 出やすい数字優先 keeps the highest scores of the ticked numbers, 出にくい数字優先 the lowest.
                   f.CheckBox38.Checked = False
                   Dim p As LOTO6.予想計算 = UI.Predict(f, 1, 1)
                   ' With one combination asked for, 出やすい数字優先 keeps five of the six favoured
                   ' numbers, all but 38.
                   Assert.Equal({True, True, True, True, True, False}, favoured.Select(Function(n) p.CHBox(n)))
                   p.Close()
                   p = UI.Predict(f, 2, 1)
                   ' 出にくい数字優先 keeps none of the favoured numbers.
                   Assert.All(favoured, Sub(n) Assert.False(p.CHBox(n), n & " kept"))
                   p.Close()
               End Sub)
    End Sub

    <Fact>
    Public Sub ThePriorityButtonsSetTheSliders()
        UI.Run(Sub()
                   Dim f As LOTO6.Form1 = UI.Start(UI.Draws(300))
                   Dim level As Func(Of Integer, Integer) = Function(v) Enumerable.Range(1, 43).Count(Function(n) f.Tar(n) = v)
                   For i As Integer = 1 To 6
                       f.B3.PerformClick()
                   Next
                   f.B1.PerformClick()
                   Assert.All(Enumerable.Range(1, 10), Sub(n) Assert.Equal(4, f.Tar(n)))
                   Assert.Equal("＋4", f.Label1.Text)
                   Assert.Contains("＋4： 10", f.Labe1.Text)
                   f.B17.PerformClick()
                   ' Every value is checked over 1 to 48, not just 43, and must lie between -5 and
                   ' 5.
                   Assert.All(Enumerable.Range(1, 48), Sub(n) Assert.InRange(f.Tar(n), -5, 5))
                   f.B16.PerformClick()
                   Assert.Equal(43, level(0))
                   ' お任せ ranks the numbers four to a level, +5 down to -5.
                   f.B18.PerformClick()
                   Assert.All(Enumerable.Range(-4, 10), Sub(v) Assert.Equal(4, level(v)))
                   ' Four numbers at each level from -4 to 5 make 40, so the remaining three sit
                   ' at -5.
                   Assert.Equal(3, level(-5))
               End Sub)
    End Sub

    <Fact>
    Public Sub TheDataRangeReachesTheRun()
        UI.Run(Sub()
                   Dim f As LOTO6.Form1 = UI.Start(UI.Draws(300))
                   ' １０回以内: the statistics of the run take the latest ten draws.
                   f.CB1.SelectedIndex = 1
                   UI.Predict(f, 1, 5).Close()
                   ' Column 44 summed over numbers 1 to 43 gives 60: six numbers for each of the
                   ' ten draws.
                   Assert.Equal(10 * 6, Enumerable.Range(1, 43).Sum(Function(n) f.rentaihyou(44, n)))
                   Assert.Equal(1, f.CB1CH)
                   ' After the run, CB1CH holds the chosen range index 1 and ysoukeisann is False
                   ' again.
                   Assert.False(f.ysoukeisann)
                   AssertCombinations(UI.Lines(f.ListBox1), 5)
               End Sub)
    End Sub

    <Fact>
    Public Sub TheFiltersReachTheRunAndARunWithNothingLeftSaysSo()
        UI.Run(Sub()
                   Dim f As LOTO6.Form1 = UI.Start(UI.Draws(300))
                   f.ComboBox5.SelectedIndex = 1
                   UI.Predict(f, 1, 5).Close()
                   ' Lines are ascending, so a first number above 10 means no number from 1 to 10
                   ' was used.
                   Assert.All(UI.Lines(f.ListBox1), Sub(s) Assert.True(CInt(s.Substring(0, 2)) > 10, s))
                   ' No number from any band.
                   f.Button6.PerformClick()
                   For n As Integer = 5 To 9
                       ' Boxes 5 to 9 all at index 1 leave no number usable.
                       CType(f.Controls.Find("ComboBox" & n, True)(0), ComboBox).SelectedIndex = 1
                   Next
                   Dim p As LOTO6.予想計算 = UI.Predict(f, 1, 5)
                   Assert.Empty(f.ListBox1.Items)
                   Assert.StartsWith("予想計算出力エラー", p.Label1.Text)
                   ' The run lists nothing and shows an error, and Button3 turns into OK; pressing
                   ' it hides the form.
                   Assert.Equal("OK", p.Button3.Text)
                   p.Button3.PerformClick()
                   Assert.False(p.Visible)
               End Sub)
    End Sub

    <Fact>
    Public Sub EachDigitFilterDropsACombinationFromTheCountItNames()
        UI.Run(Sub()
                   Dim f As LOTO6.Form1 = UI.Start(UI.Draws(300))
                   ' Three numbers share a last digit (01, 11, 21) or a tens digit (11, 12, 13). The ticked
                   ' 05-08 share no last digit, but make a group of four in the tens 0.
                   For Each c In {New With {.Box = f.ComboBox2, .Shared = {1, 11, 21}, .Four = 7, .Three = 3},
                                  New With {.Box = f.ComboBox3, .Shared = {11, 12, 13}, .Four = 4, .Three = 0}}
                       For n As Integer = 1 To 9
                           CType(f.Controls.Find("ComboBox" & n, True)(0), ComboBox).SelectedIndex = 0
                       Next
                       For n As Integer = 1 To 43
                           ' Seven numbers are ticked, so an unfiltered run gives C(7,6) = 7
                           ' combinations.
                           CType(f.Controls.Find("CheckBox" & n, True)(0), CheckBox).Checked = c.Shared.Contains(n) OrElse (n >= 5 And n <= 8)
                       Next
                       ' three counts the lines that hold all three shared numbers; with 05-08
                       ' there are C(4,3) = 4 such lines.
                       Dim three As Func(Of Integer) = Function() UI.Lines(f.ListBox1).Count(Function(s) c.Shared.All(Function(x) s.Contains(x.ToString("00"))))
                       f.Button6.PerformClick()
                       c.Box.SelectedIndex = 3
                       UI.Predict(f, 0, 500).Close()
                       Assert.Equal(4, three())
                       ' For last digits no group reaches four, so all 7 lines stay. For tens, the
                       ' three lines holding all of 05-08 are dropped, leaving 4.
                       Assert.Equal(c.Four, f.ListBox1.Items.Count)
                       f.Button6.PerformClick()
                       c.Box.SelectedIndex = 2
                       UI.Predict(f, 0, 500).Close()
                       Assert.Equal(0, three())
                       ' For last digits the four lines with 01, 11 and 21 are dropped, leaving 3.
                       ' For tens every line holds at least three of 05-08, so none stays.
                       Assert.Equal(c.Three, f.ListBox1.Items.Count)
                   Next
               End Sub)
    End Sub

    <Fact>
    Public Sub ThePastDrawFilterRemovesCombinationsThatWon()
        ' Numbers 1 to 7 only, no other filter: every six of them hold five of the draw 01-06.
        Dim draws As List(Of String) = UI.Draws(300).ToList()
        ' Draw 150 becomes 01-06 with bonus 07.
        draws(150) = "150,01,02,03,04,05,06,07"
        UI.Run(Sub()
                   Dim f As LOTO6.Form1 = UI.Start(draws.ToArray())
                   For n As Integer = 1 To 9
                       CType(f.Controls.Find("ComboBox" & n, True)(0), ComboBox).SelectedIndex = 0
                   Next
                   ' Unticking 8 to 43 leaves only 1 to 7.
                   For n As Integer = 8 To 43
                       CType(f.Controls.Find("CheckBox" & n, True)(0), CheckBox).Checked = False
                   Next
                   Dim ofSeven As Func(Of Integer) = Function() UI.Lines(f.ListBox1).Count(Function(s) s.Split(","c).All(Function(x) CInt(x) <= 7))
                   UI.Predict(f, 0, 500).Close()
                   ' Only the ticked numbers: the seven combinations of six of them.
                   Assert.Equal(7, f.ListBox1.Items.Count)
                   Assert.Equal(7, ofSeven())
                   f.Button6.PerformClick()
                   f.ComboBox4.SelectedIndex = 1
                   UI.Predict(f, 0, 500).Close()
                   ' Each six of 1 to 7 leaves out one number and so holds at least five of 01-06.
                   ' With ComboBox4 at index 1 none of them remains.
                   Assert.Equal(0, ofSeven())
               End Sub)
    End Sub
End Class
