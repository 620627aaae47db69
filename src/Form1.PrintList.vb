' Keeps a print list grid in step with two list boxes: an item dragged from either list box is
' split on commas and added as a grid row with the first status value, and every row add, removal
' or cell edit recounts the rows per status in column 6 into two labels. The other handlers set a
' hint in the status strip when the mouse enters a control, or open other forms from menu items.
' Only the four status strings in the Case lines are tallied; any other value counts toward the
' total alone.
Imports System.Data.OleDb
Imports System.Security.Cryptography
Partial Public Class Form1
    Inherits System.Windows.Forms.Form

    ''' <summary>
    ''' Makes one pass over every row, using cnt(0) as the row index and cnt(1) to cnt(4) as tallies
    ''' in the order of the Case lines. Example: three rows with the first, first and third status
    ''' give a total of 3 and tallies 2, 0, 1, 0.
    ''' </summary>
    Private Sub DGVCount()


        ' Rows.Count includes the grid's new-row placeholder when user row adding is on; its empty
        ' status cell matches no Case.
        Label96.Text = DGV.Rows.Count
        Dim cnt(4) As Integer

        While cnt(0) < DGV.Rows.Count

            ' Under Mono, Rows.Add(values) raises RowsAdded before the values are set.
            Select Case CStr(DGV(6, cnt(0)).Value)
                Case "印刷する"
                    cnt(1) += 1
                Case "印刷済み"
                    cnt(2) += 1
                Case "保留"
                    cnt(3) += 1
                Case "クイックピック"
                    cnt(4) += 1
            End Select

            cnt(0) += 1
        End While

        Label97.Text = "印刷する：" & cnt(1).ToString & " / 印刷済み：" & cnt(2).ToString & " / 保留：" & cnt(3).ToString & " / クイックピック：" & cnt(4).ToString


    End Sub


    ''' <summary>
    ''' Recounts after each add, including the rows added by DGV_DragDrop.
    ''' </summary>
    Private Sub DGV_RowsAdded(sender As Object, e As DataGridViewRowsAddedEventArgs) Handles DGV.RowsAdded

        DGVCount()
    End Sub

    Private Sub DGV_RowsRemoved(sender As Object, e As DataGridViewRowsRemovedEventArgs) Handles DGV.RowsRemoved

        DGVCount()
    End Sub


    ''' <summary>
    ''' Fires when an edited cell value is committed, so changing a status updates the tallies.
    ''' </summary>
    Private Sub DGV_CellValueChanged(sender As Object, e As DataGridViewCellEventArgs) Handles DGV.CellValueChanged
        DGVCount()
    End Sub

    Private Sub ListBox4_MouseDown(sender As Object, e As MouseEventArgs) Handles ListBox4.MouseDown
        ' Only a left-button press over an item starts a drag; IndexFromPoint returns -1 over
        ' empty space, which the check below rejects.
        If e.Button = MouseButtons.Left Then
            Dim lb As ListBox = DirectCast(sender, ListBox)
            Dim idx As Integer = lb.IndexFromPoint(e.X, e.Y)
            If 0 <= idx Then
                Dim str As String = CStr(lb.Items(idx))
                Dim ret As DragDropEffects = _
                    lb.DoDragDrop(str, DragDropEffects.All)
            End If
        End If
    End Sub

    Private Sub ListBox3_MouseDown(sender As Object, e As MouseEventArgs) Handles ListBox3.MouseDown
        If e.Button = MouseButtons.Left Then
            Dim lb As ListBox = DirectCast(sender, ListBox)
            Dim idx As Integer = lb.IndexFromPoint(e.X, e.Y)
            If 0 <= idx Then
                Dim str As String = CStr(lb.Items(idx))
                Dim ret As DragDropEffects = _
                    lb.DoDragDrop(str, DragDropEffects.All)
            End If
        End If
    End Sub

    Private Sub DGV_DragEnter(sender As Object, e As DragEventArgs) Handles DGV.DragEnter
        ' Accepts any string payload here; the field count is only checked on drop.
        If e.Data.GetDataPresent(GetType(String)) Then
            e.Effect = DragDropEffects.Move
        Else
            e.Effect = DragDropEffects.None
        End If
    End Sub

    Private Sub DGV_DragDrop(sender As Object, e As DragEventArgs) Handles DGV.DragDrop
        If e.Data.GetDataPresent(GetType(String)) Then
            Dim lb As DataGridView = DirectCast(sender, DataGridView)
            Dim str As String = CStr(e.Data.GetData(GetType(String)))
            ' The text must hold at least six comma-separated fields, one per number column; other
            ' text is not taken. Any fields after the sixth are ignored.
            Dim buff() As String = str.Split(","c)

            ' The new row starts with the first status, so the recount that follows counts it
            ' under that status.
            If buff.Length >= 6 Then DGV.Rows.Add(buff(0), buff(1), buff(2), buff(3), buff(4), buff(5), "印刷する")

        End If
    End Sub

    Private Sub ListBox3_MouseEnter(sender As Object, e As EventArgs) Handles ListBox3.MouseEnter


        ' The status strip hints are set on mouse entry and are never cleared on leave, so the
        ' last hint stays until another control sets its own.
        SSL1.Text = "印刷する組合せを「印刷組合せ」一覧へドラッグしてください。"
    End Sub

    Private Sub ListBox4_MouseEnter(sender As Object, e As EventArgs) Handles ListBox4.MouseEnter
        SSL1.Text = "印刷する組合せを「印刷組合せ」一覧へドラッグしてください。"

    End Sub

    Private Sub DGV_MouseEnter(sender As Object, e As EventArgs) Handles DGV.MouseEnter

        SSL1.Text = "印刷する組合せを編集して下さい。"
    End Sub

    Private Sub Button12_MouseEnter(sender As Object, e As EventArgs) Handles Button12.MouseEnter
        SSL1.Text = "以前に保存した予想ファイルを開きます。"
    End Sub

    Private Sub Button17_MouseEnter(sender As Object, e As EventArgs) Handles Button17.MouseEnter
        SSL1.Text = "保存予想数字を削除します。"
    End Sub

    Private Sub Button18_MouseEnter(sender As Object, e As EventArgs) Handles Button18.MouseEnter
        SSL1.Text = "印刷組合せを開きます。"

    End Sub

    Private Sub Button19_MouseEnter(sender As Object, e As EventArgs) Handles Button19.MouseEnter
        SSL1.Text = "印刷組合せ一覧を消去します。"

    End Sub

    Private Sub Button20_MouseEnter(sender As Object, e As EventArgs) Handles Button20.MouseEnter
        SSL1.Text = "印刷組合せ一覧を保存します。"

    End Sub

    Private Sub Button22_MouseEnter(sender As Object, e As EventArgs) Handles Button22.MouseEnter
        SSL1.Text = "用紙の印刷領域を変更します"


    End Sub

    Private Sub Button21_MouseEnter(sender As Object, e As EventArgs) Handles Button21.MouseEnter
        SSL1.Text = "印刷を開始します。"


    End Sub

    ''' <summary>
    ''' Shows the form without blocking, so the main form stays usable.
    ''' </summary>
    Private Sub チェックツールToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles チェックツールToolStripMenuItem.Click
        チェックツール.Show()
    End Sub


    Private Sub 終了設定ToolStripMenuItem_Click(sender As Object, e As EventArgs) Handles 終了設定ToolStripMenuItem.Click
        Form3.Show()
    End Sub
End Class
