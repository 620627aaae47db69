''' <summary>
''' Checks the window-size menu and the Help menu on a Form1 opened on 300 made-up draws. The size
''' items rescale control sizes, locations and the font from one base layout: the 640 item scales it
''' by 0.79, the 1024 item by 1.28, and the 800 item returns the layout exactly.
''' </summary>
Public Class WindowTests

    <Fact>
    Public Sub TheSizeMenuScalesTheWindowAndComesBack()
        UI.Run(Sub()
                   Dim f As LOTO6.Form1 = UI.Start(UI.Draws(300))
                   Dim grid As Size = f.DGV1.Size
                   Dim place As Point = f.GroupBox1.Location
                   Dim font As Single = f.Font.Size
                   f.ToolStripMenuItem3.PerformClick()
                   Assert.Equal(New Size(640, 480), f.Size)
                   Assert.Equal(New Size(CInt(grid.Width * 0.79), CInt(grid.Height * 0.79)), f.DGV1.Size)
                   Assert.Equal(New Point(CInt(place.X * 0.79), CInt(place.Y * 0.79)), f.GroupBox1.Location)
                   ' The font size is compared to 2 decimal places, because the scaled size need
                   ' not be exact.
                   Assert.Equal(font * 0.79!, f.Font.Size, 2)
                   Assert.True(f.ToolStripMenuItem3.Checked)
                   Assert.False(f.ToolStripMenuItem4.Checked)
                   f.ToolStripMenuItem5.PerformClick()
                   Assert.Equal(1024, f.Width)
                   ' The 1.28 factor is applied to the original grid width and not to the 640
                   ' layout, so the scales do not compound.
                   Assert.Equal(CInt(grid.Width * 1.28), f.DGV1.Width)
                   f.ToolStripMenuItem4.PerformClick()
                   Assert.Equal(New Size(800, 600), f.Size)
                   Assert.Equal(grid, f.DGV1.Size)
                   Assert.Equal(place, f.GroupBox1.Location)
                   Assert.Equal(font, f.Font.Size, 2)
               End Sub)
    End Sub

    <Fact>
    Public Sub HelpHandsTheManualToTheViewerAndAboutShowsTheVersion()
        Dim manual As String = Path.Combine(UI.Folder, "LOTO WORKER.chm")
        File.Delete(manual)
        UI.Run(Sub()
                   Dim f As LOTO6.Form1 = UI.Start(UI.Draws(300))
                   ' The viewer here only makes the file it is handed.
                   Environment.SetEnvironmentVariable("MONO_HELP_VIEWER", "touch")
                   f.内容CToolStripMenuItem.PerformClick()
                   ' The manual was deleted before the run, so its appearance within 10 s shows
                   ' that the Help item handed that file to the viewer.
                   UI.WaitFor(Function() File.Exists(manual), 10)
                   f.バージョン情報AToolStripMenuItem.PerformClick()
                   Dim about As LOTO6.AboutBox1 = Global.LOTO6.My.MyProject.Forms.AboutBox1
                   Assert.True(about.Visible)
                   ' The about box text includes Form1's Verup value, and Button1 hides the box
                   ' again.
                   Assert.Contains(f.Verup, about.Label1.Text)
                   about.Button1.PerformClick()
                   Assert.False(about.Visible)
               End Sub)
    End Sub
End Class
