Imports System.Windows.Forms

Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Shrinks the window to 80% of win, the size taken at load; saveLoad calls this directly when
    ''' the saved width is under 800. An 800x600 base gives 640x480.
    ''' </summary>
    Private Sub ToolStripMenuItem3_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem3.Click
        ' Reselecting the ticked entry does nothing.
        If Not ToolStripMenuItem3.Checked Then
            ' MinimumSize goes first, since a smaller Size set while the old, larger minimum held
            ' would be clamped up to it.
            Me.MinimumSize = New Size(CInt(win.Width * 0.8), CInt(win.Height * 0.8))
            Me.Size = New Size(CInt(win.Width * 0.8), CInt(win.Height * 0.8))
            sizechng()
            Lochng()
            ' fontch chooses its factor from Me.Width, so it must follow the resize.
            fontch()
            PB()
            ' Exactly one size entry stays ticked.
            ToolStripMenuItem3.Checked = True
            ToolStripMenuItem4.Checked = False
            ToolStripMenuItem5.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Restores the load-time size win; saveLoad leaves saved widths from 800 to 1023 at this size.
    ''' </summary>
    Private Sub ToolStripMenuItem4_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem4.Click
        If Not ToolStripMenuItem4.Checked Then
            Me.MinimumSize = win
            Me.Size = win
            sizechng()
            Lochng()
            fontch()
            PB()
            ToolStripMenuItem4.Checked = True
            ToolStripMenuItem3.Checked = False
            ToolStripMenuItem5.Checked = False
        End If
    End Sub

    ''' <summary>
    ''' Enlarges to 128% of win; saveLoad calls this when the saved width is 1024 or more.
    ''' </summary>
    Private Sub ToolStripMenuItem5_Click(sender As Object, e As EventArgs) Handles ToolStripMenuItem5.Click
        If Not ToolStripMenuItem5.Checked Then
            ' A 500x400 base gives 640x512.
            Me.MinimumSize = New Size(CInt(win.Width * 1.28), CInt(win.Height * 1.28))
            Me.Size = New Size(CInt(win.Width * 1.28), CInt(win.Height * 1.28))
            sizechng()
            Lochng()
            fontch()
            PB()

            ToolStripMenuItem5.Checked = True
            ToolStripMenuItem3.Checked = False
            ToolStripMenuItem4.Checked = False

        End If
    End Sub
End Class
