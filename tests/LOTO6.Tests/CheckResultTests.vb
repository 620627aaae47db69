''' <summary>
''' Loads predictions from a UTF-8 file and a Shift_JIS file into the result-check tab, sets a draw,
''' and checks four things: the tier counts, the tier marks in the list, the per-number count grid
''' and the saved winners file. It then clears the list and loads a heading-only file. The asserted
''' list positions rely on saved being loaded through Button15 before more is added through
''' Button13. Button16 is expected enabled once all seven draw boxes are set, and disabled again
''' after Button14 clears the list.
''' </summary>
Public Class CheckResultTests

    <Fact>
    Public Sub ACheckCountsEachPrizeTierAndSavesTheWinners()
        Dim saved As String = Path.Combine(UI.Folder, "check.txt")
        Dim more As String = Path.Combine(UI.Folder, "check-sjis.txt")
        Dim winners As String = Path.Combine(UI.Folder, "winners.txt")
        ' Deleting it first means the read-back sees only what Button11 writes in this run.
        File.Delete(winners)
        ' The draw is 03 08 15 22 31 40, bonus 12.
        File.WriteAllLines(saved, {"第301回予想数字", "03,08,15,22,31,40", "03,08,12,15,22,31", "03,08,15,22,31,41", "03,08,15,22,41,42"}, Encoding.UTF8)
        ' Traced against the draw, these four lines match 3, 2, 1 and 0 numbers. The first file's
        ' lines match 6, 5 plus the bonus, 5 and 4. That is one line at each level, and five
        ' winners in all.
        File.WriteAllLines(more, {"見出し", "03,08,15,41,42,43", "01,02,03,08,42,43", "01,02,03,41,42,43", "01,02,04,05,06,07"}, Encoding.GetEncoding(932))
        UI.Run(Sub()
                   Dim f As LOTO6.Form1 = UI.Start(UI.Draws(300))
                   f.TabControl1.SelectedTab = f.TabPage3
                   UI.AnswerFile(saved)
                   f.Button15.PerformClick()
                   UI.AnswerFile(more)
                   f.Button13.PerformClick()
                   Assert.Equal(8, f.ListBox2.Items.Count)
                   Dim boxes() As ComboBox = {f.ComboBox12, f.ComboBox13, f.ComboBox14, f.ComboBox15, f.ComboBox16, f.ComboBox17, f.ComboBox18}
                   Dim draw() As String = {"03", "08", "15", "22", "31", "40", "12"}
                   For i As Integer = 0 To 6
                       ' Index 0 is number 1, so each box takes its number minus one.
                       boxes(i).SelectedIndex = CInt(draw(i)) - 1
                   Next
                   Assert.True(f.Button16.Enabled)
                   f.Button16.PerformClick()
                   Assert.Equal({"1", "1", "1", "1", "1", "1", "1", "1", "5"}, {f.TL1, f.TL2, f.TL3, f.TL4, f.TL5, f.TL6, f.TL7, f.TL8, f.TL9}.Select(Function(l) l.Text))
                   Assert.Equal("03,08,15,22,31,40 1等", f.ListBox2.Items(0))
                   Assert.Equal("03,08,12,15,22,31 2等", f.ListBox2.Items(1))
                   Assert.Equal("01,02,04,05,06,07", f.ListBox2.Items(7))
                   ' DGV51 counts each number over the predictions, ten numbers a row.
                   Assert.Equal(7, CInt(f.DGV51(3, 0).Value))
                   ' Cell (column c, row r) counts the number 10r + c. Column 3 of row 0 is 03,
                   ' found on seven lines; column 3 of row 4 is 43, found on three.
                   Assert.Equal(3, CInt(f.DGV51(3, 4).Value))
                   UI.AnswerFile(winners)
                   f.Button11.PerformClick()
                   Dim lines() As String = File.ReadAllLines(winners)
                   Assert.StartsWith("当選結果　1等:1/", lines(0))
                   ' Six lines are the summary heading and the five winners. 第00005位 is the fifth
                   ' line overall, the first one from the Shift_JIS file.
                   Assert.Equal(6, lines.Length)
                   Assert.Equal("第00005位,03,08,15,41,42,43 5等当選", lines(5))
                   ' Without master.dll beside the exe the total does not export.
                   Assert.Equal("", UI.Said(Sub() GetType(Control).GetMethod("OnClick", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.Label92, {EventArgs.Empty})))
                   f.Button14.PerformClick()
                   Assert.Empty(f.ListBox2.Items)
                   Assert.False(f.Button16.Enabled)
                   ' A Shift_JIS file of its heading alone adds nothing.
                   File.WriteAllLines(more, {"見出し"}, Encoding.GetEncoding(932))
                   UI.AnswerFile(more)
                   f.Button13.PerformClick()
                   Assert.Empty(f.ListBox2.Items)
               End Sub)
    End Sub
End Class
