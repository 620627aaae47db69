''' <summary>
''' Checks Form1 as it opens: on 300 made-up draws written to data\loto.dat, with no data file at
''' all, and across an exit and restart that keeps data\save.dat. Each case runs through UI.Run on
''' the one window thread. UI.Start disposes the open forms and shows a new default Form1, so each
''' case begins from the files it wrote. The settings case depends on the order of calls: the exit
''' menu must write save.dat before the second Start reads it.
''' </summary>
Public Class StartTests

    <Fact>
    Public Sub LoadsTheDrawsLatestFirstAndFillsTheStatistics()
        UI.Run(Sub()
                   Dim lines() As String = UI.Draws(300)
                   Dim f As LOTO6.Form1 = UI.Start(lines)
                   ' lines(0) is the header, so lines(300) is draw 300, the latest; after Split,
                   ' item 0 is the draw number and items 1-7 are the six numbers and the bonus.
                   Dim latest() As String = lines(300).Split(","c)
                   Assert.Equal(300, f.saikou)
                   Assert.Equal(300, f.DGV1.Rows.Count)
                   ' Because row 0 holds draw 300, the grid lists the newest draw first.
                   Assert.Equal("300", f.DGV1.Rows(0).HeaderCell.Value)
                   For j As Integer = 0 To 6
                       Assert.Equal(CInt(latest(j + 1)), f.DGV1(j, 0).Value)
                   Next
                   ' DGV31 counts the latest draw's numbers in 01-10 ... 41-43.
                   Dim groups As Integer() = New Integer(4) {}
                   For j As Integer = 1 To 6
                       ' (n - 1) \ 10 puts 1-10 in group 0 and 41-43 in group 4; for 43, 42 \ 10 =
                       ' 4.
                       groups((CInt(latest(j)) - 1) \ 10) += 1
                   Next
                   Assert.Equal(groups, Enumerable.Range(0, 5).Select(Function(c) CInt(f.DGV31(c, 0).Value)).ToArray())
                   Assert.Equal(300, f.DGV31.Rows.Count)
                   Assert.Equal(6, f.DGV2.Rows.Count)
                   Assert.Equal(6, f.DGV3.Rows.Count)
                   Assert.Equal(3, f.DGV4.Rows.Count)
                   Assert.True(f.DGV21.Rows.Count > 1)
                   Assert.Equal(43, f.DGV22.Columns.Count)
                   Assert.Equal(4, f.DGV32.Rows.Count)
                   Assert.True(f.Button4.Enabled)
               End Sub)
    End Sub

    <Fact>
    Public Sub WithoutADataFileTheWindowOpensAndAsksForTheDownload()
        UI.Run(Sub()
                   ' The timer set up here clicks OK on the message that Form1 shows while loading
                   ' and keeps its text, so Start can return.
                   Dim said As StringBuilder = UI.AnswerMessage(DialogResult.OK)
                   Dim f As LOTO6.Form1 = UI.Start()
                   Assert.True(f.Visible)
                   Assert.False(f.TabControl1.Enabled)
                   Assert.False(f.Button4.Enabled)
                   Assert.Contains("データダウンロード", said.ToString)
               End Sub)
    End Sub

    <Fact>
    Public Sub ClosingSavesTheSettingsAndTheNextStartRestoresThem()
        UI.Run(Sub()
                   Dim draws() As String = UI.Draws(300)
                   Dim f As LOTO6.Form1 = UI.Start(draws)
                   f.TrackBar5.Value = 3
                   f.CheckBox7.Checked = False
                   f.ComboBox11.SelectedIndex = 2
                   f.ComboBox5.SelectedIndex = 1
                   f.TextBox1.Text = "7"
                   f.ToolStripMenuItem3.PerformClick()
                   ' The small window, dragged a little wider, comes back small.
                   f.Width = 700
                   f.終了XToolStripMenuItem.PerformClick()
                   Assert.False(f.Visible)
                   Assert.Equal("3,True", File.ReadAllLines(Path.Combine(UI.Data, "save.dat"))(4))
                   ' keepSettings leaves save.dat in the data folder, and only loto.dat is written
                   ' again.
                   Dim g As LOTO6.Form1 = UI.Start(draws, keepSettings:=True)
                   Assert.Equal(3, g.TrackBar5.Value)
                   ' Tar, CHBox and Com hold the same values as their controls once the settings
                   ' are read back.
                   Assert.Equal(3, g.Tar(5))
                   Assert.False(g.CheckBox7.Checked)
                   Assert.False(g.CHBox(7))
                   Assert.Equal(2, g.ComboBox11.SelectedIndex)
                   Assert.Equal(1, g.Com(5))
                   Assert.Equal("7", g.TextBox1.Text)
                   Assert.Equal(640, g.Width)
               End Sub)
    End Sub
End Class
