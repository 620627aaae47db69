Imports System.Drawing.Printing

Public Class PrintTests

    ''' <summary>
    ''' Raises the protected OnDragDrop of DGV through reflection, with the line as the dropped data
    ''' and Move as the effect.
    ''' </summary>
    Private Shared Sub Drop(ByVal f As LOTO6.Form1, ByVal line As String)
        Dim e As New DragEventArgs(New DataObject(line), 0, 0, 0, DragDropEffects.All, DragDropEffects.Move)
        GetType(Control).GetMethod("OnDragDrop", Reflection.BindingFlags.NonPublic Or Reflection.BindingFlags.Instance).Invoke(f.DGV, {e})
    End Sub

    <Fact>
    Public Sub ASavedPredictionFileOpensIntoTheListAndResets()
        Dim saved As String = Path.Combine(UI.Folder, "print-source.txt")
        File.WriteAllLines(saved, {"第301回予想数字(出やすい数字優先)", "01,02,03,04,05,06", "07,08,09,10,11,12", "13,14,15,16,17,18"}, Encoding.UTF8)
        UI.Run(Sub()
                   Dim f As LOTO6.Form1 = UI.Start(UI.Draws(300))
                   f.TabControl1.SelectedTab = f.TabPage4
                   UI.AnswerFile(saved)
                   ' Button12 loads the file's lines with the heading dropped, and Label90 shows
                   ' their count.
                   f.Button12.PerformClick()
                   Assert.Equal({"01,02,03,04,05,06", "07,08,09,10,11,12", "13,14,15,16,17,18"}, UI.Lines(f.ListBox4))
                   Assert.Equal("3", f.Label90.Text)
                   f.Button17.PerformClick()
                   Assert.Empty(f.ListBox4.Items)
                   Assert.Equal("0", f.Label90.Text)
               End Sub)
    End Sub

    <Fact>
    Public Sub ThePrintListTakesDropsCountsSavesOpensAndDeletes()
        Dim list As String = Path.Combine(UI.Folder, "print-list.txt")
        File.Delete(list)
        UI.Run(Sub()
                   Dim f As LOTO6.Form1 = UI.Start(UI.Draws(300))
                   f.TabControl1.SelectedTab = f.TabPage4
                   Drop(f, "01,02,03,04,05,06")
                   Drop(f, "07,08,09,10,11,12")
                   ' Column 6 holds each row's status, and a dropped line starts as 印刷する.
                   Assert.Equal("印刷する", f.DGV(6, 1).Value)
                   Assert.Equal("2", f.Label96.Text)
                   f.DGV(6, 1).Value = "保留"
                   ' Label97 tallies the four statuses after the edit.
                   Assert.Equal("印刷する：1 / 印刷済み：0 / 保留：1 / クイックピック：0", f.Label97.Text)
                   UI.AnswerFile(list)
                   f.Button20.PerformClick()
                   ' Each saved line is the six numbers followed by the row's status.
                   Assert.Equal({"01,02,03,04,05,06,印刷する", "07,08,09,10,11,12,保留"}, File.ReadAllLines(list))
                   f.Button19.PerformClick()
                   Assert.Equal("0", f.Label96.Text)
                   UI.AnswerFile(list)
                   ' Reopening the file restores both rows with their statuses, the edited 保留
                   ' included.
                   f.Button18.PerformClick()
                   Assert.Equal("2", f.Label96.Text)
                   Assert.Equal("保留", f.DGV(6, 1).Value)
                   f.DGV.ClearSelection()
                   f.DGV.Rows(0).Selected = True
                   ' Deleting the selected first row moves 07,08,… up to row 0.
                   f.ToolStripMenuItem2.PerformClick()
                   Assert.Equal("1", f.Label96.Text)
                   Assert.Equal(7, CInt(f.DGV(0, 0).Value))
               End Sub)
    End Sub

    <Fact>
    Public Sub PrintingSpreadsTheRowsToPrintOverPagesAndMarksThemPrinted()
        UI.Run(Sub()
                   Dim f As LOTO6.Form1 = UI.Start(UI.Draws(300))
                   f.TabControl1.SelectedTab = f.TabPage4
                   For i As Integer = 1 To 150
                       ' i Mod 38 + 6 runs from 06 to 43, so each line stays ascending after 05.
                       ' With 150 drops some lines repeat.
                       Drop(f, "01,02,03,04,05," & (i Mod 38 + 6).ToString("00"))
                   Next
                   ' One row held back leaves 149 rows to print.
                   f.DGV(6, 0).Value = "保留"
                   ' The printer is a device: the pages are rendered, not sent.
                   Dim preview As New PreviewPrintController
                   f.PrintDocument1.PrintController = preview
                   ' Each print button brings up a dialog, which is answered with its accept
                   ' button.
                   UI.Answer(Sub(d) d.AcceptButton.PerformClick())
                   f.Button22.PerformClick()
                   UI.Answer(Sub(d) d.AcceptButton.PerformClick())
                   f.Button21.PerformClick()
                   ' A heading and a blank line, then one row a line within the margins.
                   Dim perPage As Integer = (f.PH - 2 * f.font1.Height) \ f.font1.Height
                   Assert.True(perPage < 149)
                   ' The page count is read from the preview; for example, 50 rows a page would
                   ' make Ceiling(149 / 50) = 3 pages.
                   Assert.Equal(CInt(Math.Ceiling(149 / perPage)), preview.GetPreviewPageInfo().Length)
                   ' Printing marks each printed row 印刷済み, and the held row keeps 保留.
                   Assert.Equal(149, f.DGV.Rows.Cast(Of DataGridViewRow).Count(Function(r) r.Cells(6).Value = "印刷済み"))
                   Assert.Equal("保留", f.DGV(6, 0).Value)
               End Sub)
    End Sub
End Class
